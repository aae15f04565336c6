Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        _UnitModulo_79.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_79.ForeColor = Color.White
        _UnitModulo_79.Location = New Point(193, 260)
        _UnitModulo_79.Name = "_UnitModulo_79"
        _UnitModulo_79.Size = New Size(41, 17)
        _UnitModulo_79.TabIndex = 1212
        _UnitModulo_79.Text = "Waiting for data..."
        _DataModulo_80.BackColor = Color.Black
        _DataModulo_80.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_80.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_80.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_80.Location = New Point(383, 20)
        _DataModulo_80.Name = "_DataModulo_80"
        _DataModulo_80.Size = New Size(70, 17)
        _DataModulo_80.TabIndex = 1211
        _DataModulo_80.Text = "0.0"
        _DataModulo_80.TextAlign = ContentAlignment.TopRight
        _DataModulo_79.BackColor = Color.Black
        _DataModulo_79.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_79.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_79.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_79.Location = New Point(122, 260)
        _DataModulo_79.Name = "_DataModulo_79"
        _DataModulo_79.Size = New Size(70, 17)
        _DataModulo_79.TabIndex = 1210
        _DataModulo_79.Text = "0.0"
        _DataModulo_79.TextAlign = ContentAlignment.TopRight
        _UnitModulo_78.BackColor = Color.Transparent
        _UnitModulo_78.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_78.ForeColor = Color.White
        _UnitModulo_78.Location = New Point(193, 244)
        _UnitModulo_78.Name = "_UnitModulo_78"
        _UnitModulo_78.Size = New Size(41, 17)
        _UnitModulo_78.TabIndex = 1209
        _UnitModulo_78.Text = "Waiting for data..."
        _UnitModulo_77.BackColor = Color.Transparent
        _UnitModulo_77.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_77.ForeColor = Color.White
        _UnitModulo_77.Location = New Point(193, 228)
        _UnitModulo_77.Name = "_UnitModulo_77"
        _UnitModulo_77.Size = New Size(41, 17)
        _UnitModulo_77.TabIndex = 1208
        _UnitModulo_77.Text = "Waiting for data..."
        _UnitModulo_76.BackColor = Color.Transparent
        _UnitModulo_76.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_76.ForeColor = Color.White
        _UnitModulo_76.Location = New Point(193, 212)
        _UnitModulo_76.Name = "_UnitModulo_76"
        _UnitModulo_76.Size = New Size(41, 17)
        _UnitModulo_76.TabIndex = 1207
        _UnitModulo_76.Text = "Waiting for data..."
        _DataModulo_78.BackColor = Color.Black
        _DataModulo_78.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_78.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_78.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_78.Location = New Point(122, 244)
        _DataModulo_78.Name = "_DataModulo_78"
        _DataModulo_78.Size = New Size(70, 17)
        _DataModulo_78.TabIndex = 1206
        _DataModulo_78.Text = "0.0"
        _DataModulo_78.TextAlign = ContentAlignment.TopRight
        _DataModulo_77.BackColor = Color.Black
        _DataModulo_77.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_77.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_77.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_77.Location = New Point(122, 228)
        _DataModulo_77.Name = "_DataModulo_77"
        _DataModulo_77.Size = New Size(70, 17)
        _DataModulo_77.TabIndex = 1205
        _DataModulo_77.Text = "0.0"
        _DataModulo_77.TextAlign = ContentAlignment.TopRight
        _DataModulo_76.BackColor = Color.Black
        _DataModulo_76.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_76.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_76.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_76.Location = New Point(122, 212)
        _DataModulo_76.Name = "_DataModulo_76"
        _DataModulo_76.Size = New Size(70, 17)
        _DataModulo_76.TabIndex = 1204
        _DataModulo_76.Text = "0.0"
        _DataModulo_76.TextAlign = ContentAlignment.TopRight
        _UnitModulo_75.BackColor = Color.Transparent
        _UnitModulo_75.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_75.ForeColor = Color.White
        _UnitModulo_75.Location = New Point(193, 196)
        _UnitModulo_75.Name = "_UnitModulo_75"
        _UnitModulo_75.Size = New Size(41, 17)
        _UnitModulo_75.TabIndex = 1203
        _UnitModulo_75.Text = "Waiting for data..."
        _UnitModulo_74.BackColor = Color.Transparent
        _UnitModulo_74.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_74.ForeColor = Color.White
        _UnitModulo_74.Location = New Point(193, 180)
        _UnitModulo_74.Name = "_UnitModulo_74"
        _UnitModulo_74.Size = New Size(41, 17)
        _UnitModulo_74.TabIndex = 1202
        _UnitModulo_74.Text = "Waiting for data..."
        _UnitModulo_73.BackColor = Color.Transparent
        _UnitModulo_73.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_73.ForeColor = Color.White
        _UnitModulo_73.Location = New Point(193, 164)
        _UnitModulo_73.Name = "_UnitModulo_73"
        _UnitModulo_73.Size = New Size(41, 17)
        _UnitModulo_73.TabIndex = 1201
        _UnitModulo_73.Text = "Waiting for data..."
        _DataModulo_75.BackColor = Color.Black
        _DataModulo_75.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_75.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_75.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_75.Location = New Point(122, 196)
        _DataModulo_75.Name = "_DataModulo_75"
        _DataModulo_75.Size = New Size(70, 17)
        _DataModulo_75.TabIndex = 1200
        _DataModulo_75.Text = "0.0"
        _DataModulo_75.TextAlign = ContentAlignment.TopRight
        _DataModulo_74.BackColor = Color.Black
        _DataModulo_74.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_74.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_74.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_74.Location = New Point(122, 180)
        _DataModulo_74.Name = "_DataModulo_74"
        _DataModulo_74.Size = New Size(70, 17)
        _DataModulo_74.TabIndex = 1199
        _DataModulo_74.Text = "0.0"
        _DataModulo_74.TextAlign = ContentAlignment.TopRight
        _DataModulo_73.BackColor = Color.Black
        _DataModulo_73.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_73.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_73.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_73.Location = New Point(122, 164)
        _DataModulo_73.Name = "_DataModulo_73"
        _DataModulo_73.Size = New Size(70, 17)
        _DataModulo_73.TabIndex = 1198
        _DataModulo_73.Text = "0.0"
        _DataModulo_73.TextAlign = ContentAlignment.TopRight
        _UnitModulo_72.BackColor = Color.Transparent
        _UnitModulo_72.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_72.ForeColor = Color.White
        _UnitModulo_72.Location = New Point(193, 148)
        _UnitModulo_72.Name = "_UnitModulo_72"
        _UnitModulo_72.Size = New Size(41, 17)
        _UnitModulo_72.TabIndex = 1197
        _UnitModulo_72.Text = "Waiting for data..."
        _UnitModulo_71.BackColor = Color.Transparent
        _UnitModulo_71.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_71.ForeColor = Color.White
        _UnitModulo_71.Location = New Point(193, 132)
        _UnitModulo_71.Name = "_UnitModulo_71"
        _UnitModulo_71.Size = New Size(41, 17)
        _UnitModulo_71.TabIndex = 1196
        _UnitModulo_71.Text = "Waiting for data..."
        _UnitModulo_70.BackColor = Color.Transparent
        _UnitModulo_70.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_70.ForeColor = Color.White
        _UnitModulo_70.Location = New Point(193, 116)
        _UnitModulo_70.Name = "_UnitModulo_70"
        _UnitModulo_70.Size = New Size(41, 17)
        _UnitModulo_70.TabIndex = 1195
        _UnitModulo_70.Text = "Waiting for data..."
        _DataModulo_72.BackColor = Color.Black
        _DataModulo_72.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_72.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_72.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_72.Location = New Point(122, 148)
        _DataModulo_72.Name = "_DataModulo_72"
        _DataModulo_72.Size = New Size(70, 17)
        _DataModulo_72.TabIndex = 1194
        _DataModulo_72.Text = "0.0"
        _DataModulo_72.TextAlign = ContentAlignment.TopRight
        _DataModulo_71.BackColor = Color.Black
        _DataModulo_71.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_71.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_71.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_71.Location = New Point(122, 132)
        _DataModulo_71.Name = "_DataModulo_71"
        _DataModulo_71.Size = New Size(70, 17)
        _DataModulo_71.TabIndex = 1193
        _DataModulo_71.Text = "0.0"
        _DataModulo_71.TextAlign = ContentAlignment.TopRight
        _DataModulo_70.BackColor = Color.Black
        _DataModulo_70.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_70.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_70.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_70.Location = New Point(122, 116)
        _DataModulo_70.Name = "_DataModulo_70"
        _DataModulo_70.Size = New Size(70, 17)
        _DataModulo_70.TabIndex = 1192
        _DataModulo_70.Text = "0.0"
        _DataModulo_70.TextAlign = ContentAlignment.TopRight
        _UnitModulo_69.BackColor = Color.Transparent
        _UnitModulo_69.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_69.ForeColor = Color.White
        _UnitModulo_69.Location = New Point(193, 100)
        _UnitModulo_69.Name = "_UnitModulo_69"
        _UnitModulo_69.Size = New Size(41, 17)
        _UnitModulo_69.TabIndex = 1191
        _UnitModulo_69.Text = "Waiting for data..."
        _UnitModulo_68.BackColor = Color.Transparent
        _UnitModulo_68.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_68.ForeColor = Color.White
        _UnitModulo_68.Location = New Point(193, 84)
        _UnitModulo_68.Name = "_UnitModulo_68"
        _UnitModulo_68.Size = New Size(41, 17)
        _UnitModulo_68.TabIndex = 1190
        _UnitModulo_68.Text = "Waiting for data..."
        _UnitModulo_67.BackColor = Color.Transparent
        _UnitModulo_67.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_67.ForeColor = Color.White
        _UnitModulo_67.Location = New Point(193, 68)
        _UnitModulo_67.Name = "_UnitModulo_67"
        _UnitModulo_67.Size = New Size(41, 17)
        _UnitModulo_67.TabIndex = 1189
        _UnitModulo_67.Text = "Waiting for data..."
        _DataModulo_69.BackColor = Color.Black
        _DataModulo_69.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_69.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_69.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_69.Location = New Point(122, 100)
        _DataModulo_69.Name = "_DataModulo_69"
        _DataModulo_69.Size = New Size(70, 17)
        _DataModulo_69.TabIndex = 1188
        _DataModulo_69.Text = "0.0"
        _DataModulo_69.TextAlign = ContentAlignment.TopRight
        _DataModulo_68.BackColor = Color.Black
        _DataModulo_68.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_68.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_68.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_68.Location = New Point(122, 84)
        _DataModulo_68.Name = "_DataModulo_68"
        _DataModulo_68.Size = New Size(70, 17)
        _DataModulo_68.TabIndex = 1187
        _DataModulo_68.Text = "0.0"
        _DataModulo_68.TextAlign = ContentAlignment.TopRight
        _DataModulo_67.BackColor = Color.Black
        _DataModulo_67.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_67.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_67.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_67.Location = New Point(122, 68)
        _DataModulo_67.Name = "_DataModulo_67"
        _DataModulo_67.Size = New Size(70, 17)
        _DataModulo_67.TabIndex = 1186
        _DataModulo_67.Text = "0.0"
        _DataModulo_67.TextAlign = ContentAlignment.TopRight
        _UnitModulo_66.BackColor = Color.Transparent
        _UnitModulo_66.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_66.ForeColor = Color.White
        _UnitModulo_66.Location = New Point(193, 52)
        _UnitModulo_66.Name = "_UnitModulo_66"
        _UnitModulo_66.Size = New Size(41, 17)
        _UnitModulo_66.TabIndex = 1185
        _UnitModulo_66.Text = "Waiting for data..."
        _UnitModulo_65.BackColor = Color.Transparent
        _UnitModulo_65.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_65.ForeColor = Color.White
        _UnitModulo_65.Location = New Point(193, 36)
        _UnitModulo_65.Name = "_UnitModulo_65"
        _UnitModulo_65.Size = New Size(41, 17)
        _UnitModulo_65.TabIndex = 1184
        _UnitModulo_65.Text = "Waiting for data..."
        _UnitModulo_64.BackColor = Color.Transparent
        _UnitModulo_64.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_64.ForeColor = Color.White
        _UnitModulo_64.Location = New Point(193, 20)
        _UnitModulo_64.Name = "_UnitModulo_64"
        _UnitModulo_64.Size = New Size(41, 17)
        _UnitModulo_64.TabIndex = 1183
        _UnitModulo_64.Text = "Waiting for data..."
        _DataModulo_66.BackColor = Color.Black
        _DataModulo_66.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_66.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_66.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_66.Location = New Point(122, 52)
        _DataModulo_66.Name = "_DataModulo_66"
        _DataModulo_66.Size = New Size(70, 17)
        _DataModulo_66.TabIndex = 1182
        _DataModulo_66.Text = "0.0"
        _DataModulo_66.TextAlign = ContentAlignment.TopRight
        _DataModulo_65.BackColor = Color.Black
        _DataModulo_65.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_65.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_65.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_65.Location = New Point(122, 36)
        _DataModulo_65.Name = "_DataModulo_65"
        _DataModulo_65.Size = New Size(70, 17)
        _DataModulo_65.TabIndex = 1181
        _DataModulo_65.Text = "0.0"
        _DataModulo_65.TextAlign = ContentAlignment.TopRight
        _DataModulo_64.BackColor = Color.Black
        _DataModulo_64.BorderStyle = BorderStyle.FixedSingle
        _DataModulo_64.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_64.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_64.Location = New Point(122, 20)
        _DataModulo_64.Name = "_DataModulo_64"
        _DataModulo_64.Size = New Size(70, 17)
        _DataModulo_64.TabIndex = 1180
        _DataModulo_64.Text = "0.0"
        _DataModulo_64.TextAlign = ContentAlignment.TopRight
        _LabelModulo_64.BackColor = Color.Transparent
        _LabelModulo_64.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_64.Location = New Point(2, 20)
        _LabelModulo_64.Name = "_LabelModulo_64"
        _LabelModulo_64.Size = New Size(120, 17)
        _LabelModulo_64.TabIndex = 1163
        _LabelModulo_64.Text = "Waiting for data..."
        _LabelModulo_64.TextAlign = ContentAlignment.TopRight
        _LabelModulo_65.BackColor = Color.Transparent
        _LabelModulo_65.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_65.Location = New Point(2, 36)
        _LabelModulo_65.Name = "_LabelModulo_65"
        _LabelModulo_65.Size = New Size(120, 17)
        _LabelModulo_65.TabIndex = 1164
        _LabelModulo_65.Text = "Waiting for data..."
        _LabelModulo_65.TextAlign = ContentAlignment.TopRight
        _LabelModulo_66.BackColor = Color.Transparent
        _LabelModulo_66.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_66.Location = New Point(2, 52)
        _LabelModulo_66.Name = "_LabelModulo_66"
        _LabelModulo_66.Size = New Size(120, 17)
        _LabelModulo_66.TabIndex = 1165
        _LabelModulo_66.Text = "Waiting for data..."
        _LabelModulo_66.TextAlign = ContentAlignment.TopRight
        _LabelModulo_67.BackColor = Color.Transparent
        _LabelModulo_67.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_67.Location = New Point(2, 68)
        _LabelModulo_67.Name = "_LabelModulo_67"
        _LabelModulo_67.Size = New Size(120, 17)
        _LabelModulo_67.TabIndex = 1166
        _LabelModulo_67.Text = "Waiting for data..."
        _LabelModulo_67.TextAlign = ContentAlignment.TopRight
        _LabelModulo_68.BackColor = Color.Transparent
        _LabelModulo_68.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_68.Location = New Point(2, 84)
        _LabelModulo_68.Name = "_LabelModulo_68"
        _LabelModulo_68.Size = New Size(120, 17)
        _LabelModulo_68.TabIndex = 1167
        _LabelModulo_68.Text = "Waiting for data..."
        _LabelModulo_68.TextAlign = ContentAlignment.TopRight
        _LabelModulo_69.BackColor = Color.Transparent
        _LabelModulo_69.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_69.Location = New Point(2, 100)
        _LabelModulo_69.Name = "_LabelModulo_69"
        _LabelModulo_69.Size = New Size(120, 17)
        _LabelModulo_69.TabIndex = 1168
        _LabelModulo_69.Text = "Waiting for data..."
        _LabelModulo_69.TextAlign = ContentAlignment.TopRight
        _LabelModulo_70.BackColor = Color.Transparent
        _LabelModulo_70.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_70.Location = New Point(2, 116)
        _LabelModulo_70.Name = "_LabelModulo_70"
        _LabelModulo_70.Size = New Size(120, 17)
        _LabelModulo_70.TabIndex = 1169
        _LabelModulo_70.Text = "Waiting for data..."
        _LabelModulo_70.TextAlign = ContentAlignment.TopRight
        _LabelModulo_71.BackColor = Color.Transparent
        _LabelModulo_71.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_71.Location = New Point(2, 132)
        _LabelModulo_71.Name = "_LabelModulo_71"
        _LabelModulo_71.Size = New Size(120, 17)
        _LabelModulo_71.TabIndex = 1170
        _LabelModulo_71.Text = "Waiting for data..."
        _LabelModulo_71.TextAlign = ContentAlignment.TopRight
        _LabelModulo_72.BackColor = Color.Transparent
        _LabelModulo_72.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_72.Location = New Point(2, 148)
        _LabelModulo_72.Name = "_LabelModulo_72"
        _LabelModulo_72.Size = New Size(120, 17)
        _LabelModulo_72.TabIndex = 1171
        _LabelModulo_72.Text = "Waiting for data..."
        _LabelModulo_72.TextAlign = ContentAlignment.TopRight
        _LabelModulo_73.BackColor = Color.Transparent
        _LabelModulo_73.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_73.Location = New Point(2, 164)
        _LabelModulo_73.Name = "_LabelModulo_73"
        _LabelModulo_73.Size = New Size(120, 17)
        _LabelModulo_73.TabIndex = 1172
        _LabelModulo_73.Text = "Waiting for data..."
        _LabelModulo_73.TextAlign = ContentAlignment.TopRight
        _LabelModulo_74.BackColor = Color.Transparent
        _LabelModulo_74.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_74.Location = New Point(2, 180)
        _LabelModulo_74.Name = "_LabelModulo_74"
        _LabelModulo_74.Size = New Size(120, 17)
        _LabelModulo_74.TabIndex = 1173
        _LabelModulo_74.Text = "Waiting for data..."
        _LabelModulo_74.TextAlign = ContentAlignment.TopRight
        _LabelModulo_75.BackColor = Color.Transparent
        _LabelModulo_75.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_75.Location = New Point(2, 196)
        _LabelModulo_75.Name = "_LabelModulo_75"
        _LabelModulo_75.Size = New Size(120, 17)
        _LabelModulo_75.TabIndex = 1174
        _LabelModulo_75.Text = "Waiting for data..."
        _LabelModulo_75.TextAlign = ContentAlignment.TopRight
        _LabelModulo_76.BackColor = Color.Transparent
        _LabelModulo_76.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_76.Location = New Point(2, 212)
        _LabelModulo_76.Name = "_LabelModulo_76"
        _LabelModulo_76.Size = New Size(120, 17)
        _LabelModulo_76.TabIndex = 1175
        _LabelModulo_76.Text = "Waiting for data..."
        _LabelModulo_76.TextAlign = ContentAlignment.TopRight
        _LabelModulo_77.BackColor = Color.Transparent
        _LabelModulo_77.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_77.Location = New Point(2, 228)
        _LabelModulo_77.Name = "_LabelModulo_77"
        _LabelModulo_77.Size = New Size(120, 17)
        _LabelModulo_77.TabIndex = 1176
        _LabelModulo_77.Text = "Waiting for data..."
        _LabelModulo_77.TextAlign = ContentAlignment.TopRight
        _LabelModulo_78.BackColor = Color.Transparent
        _LabelModulo_78.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_78.Location = New Point(2, 244)
        _LabelModulo_78.Name = "_LabelModulo_78"
        _LabelModulo_78.Size = New Size(120, 17)
        _LabelModulo_78.TabIndex = 1177
        _LabelModulo_78.Text = "Waiting for data..."
        _LabelModulo_78.TextAlign = ContentAlignment.TopRight
        _LabelModulo_79.BackColor = Color.Transparent
        _LabelModulo_79.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_79.Location = New Point(2, 260)
        _LabelModulo_79.Name = "_LabelModulo_79"
        _LabelModulo_79.Size = New Size(120, 17)
        _LabelModulo_79.TabIndex = 1178
        _LabelModulo_79.Text = "Waiting for data..."
        _LabelModulo_79.TextAlign = ContentAlignment.TopRight
        _LabelModulo_80.BackColor = Color.Transparent
        _LabelModulo_80.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_80.Location = New Point(263, 20)
        _LabelModulo_80.Name = "_LabelModulo_80"
        _LabelModulo_80.Size = New Size(120, 17)
        _LabelModulo_80.TabIndex = 1179
        _LabelModulo_80.Text = "Waiting for data..."
        _LabelModulo_80.TextAlign = ContentAlignment.TopRight
        'TabPage2
        '
        TabPage2.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        TabPage2.Controls.Add(FrameModbus)
        TabPage2.Location = New Point(4, 4)
        TabPage2.Name = "TabPage2"
        TabPage2.Size = New Size(1103, 302)
        TabPage2.TabIndex = 2
        TabPage2.Text = "MODBUS"
        '
        'FrameModbus
        '
        FrameModbus.BackColor = Color.Transparent
        FrameModbus.BackgroundImage = CType(resources.GetObject("FrameModbus.BackgroundImage"), Image)
        FrameModbus.BackgroundImageLayout = ImageLayout.Stretch
        FrameModbus.Controls.Add(UpdateMBBut)
        FrameModbus.Controls.Add(_Digit_MB_31)
        FrameModbus.Controls.Add(_Digit_MB_30)
        FrameModbus.Controls.Add(_Digit_MB_29)
        FrameModbus.Controls.Add(_Digit_MB_28)
        FrameModbus.Controls.Add(_Digit_MB_27)
        FrameModbus.Controls.Add(_Digit_MB_26)
        FrameModbus.Controls.Add(_Digit_MB_25)
        FrameModbus.Controls.Add(_Digit_MB_24)
        FrameModbus.Controls.Add(_Digit_MB_23)
        FrameModbus.Controls.Add(_Digit_MB_22)
        FrameModbus.Controls.Add(_Digit_MB_21)
        FrameModbus.Controls.Add(_Digit_MB_20)
        FrameModbus.Controls.Add(_Digit_MB_19)
        FrameModbus.Controls.Add(_Digit_MB_18)
        FrameModbus.Controls.Add(_Digit_MB_17)
        FrameModbus.Controls.Add(_Digit_MB_16)
        FrameModbus.Controls.Add(_Digit_MB_15)
        FrameModbus.Controls.Add(_Label_MB_Name_0)
        FrameModbus.Controls.Add(_Label_MB_Name_1)
        FrameModbus.Controls.Add(_Label_MB_Name_2)
        FrameModbus.Controls.Add(_Label_MB_Name_3)
        FrameModbus.Controls.Add(_Label_MB_Name_4)
        FrameModbus.Controls.Add(_Label_MB_Name_5)
        FrameModbus.Controls.Add(_Label_MB_Name_6)
        FrameModbus.Controls.Add(_Label_MB_Name_7)
        FrameModbus.Controls.Add(_Label_MB_Name_8)
        FrameModbus.Controls.Add(_Label_MB_Name_9)
        FrameModbus.Controls.Add(_Label_MB_Name_10)
        FrameModbus.Controls.Add(_Label_MB_Name_11)
        FrameModbus.Controls.Add(_Label_MB_Name_12)
        FrameModbus.Controls.Add(_Label_MB_Name_13)
        FrameModbus.Controls.Add(_Label_MB_Name_14)
        FrameModbus.Controls.Add(_Label_MB_Name_15)
        FrameModbus.Controls.Add(_Label_MB_Unit_0)
        FrameModbus.Controls.Add(_Label_MB_Unit_1)
        FrameModbus.Controls.Add(_Label_MB_Unit_2)
        FrameModbus.Controls.Add(_Label_MB_Unit_3)
        FrameModbus.Controls.Add(_Label_MB_Unit_4)
        FrameModbus.Controls.Add(_Label_MB_Unit_5)
        FrameModbus.Controls.Add(_Label_MB_Unit_6)
        FrameModbus.Controls.Add(_Label_MB_Unit_7)
        FrameModbus.Controls.Add(_Label_MB_Unit_8)
        FrameModbus.Controls.Add(_Label_MB_Unit_9)
        FrameModbus.Controls.Add(_Label_MB_Unit_10)
        FrameModbus.Controls.Add(_Label_MB_Unit_11)
        FrameModbus.Controls.Add(_Label_MB_Unit_12)
        FrameModbus.Controls.Add(_Label_MB_Unit_13)
        FrameModbus.Controls.Add(_Label_MB_Unit_14)
        FrameModbus.Controls.Add(_Label_MB_Unit_15)
        FrameModbus.Controls.Add(_Label_MB_Unit_16)
        FrameModbus.Controls.Add(_Label_MB_Unit_17)
        FrameModbus.Controls.Add(_Label_MB_Unit_18)
        FrameModbus.Controls.Add(_Label_MB_Unit_19)
        FrameModbus.Controls.Add(_Label_MB_Unit_20)
        FrameModbus.Controls.Add(_Label_MB_Unit_21)
        FrameModbus.Controls.Add(_Label_MB_Unit_22)
        FrameModbus.Controls.Add(_Label_MB_Unit_23)
        FrameModbus.Controls.Add(_Label_MB_Unit_24)
        FrameModbus.Controls.Add(_Label_MB_Unit_25)
        FrameModbus.Controls.Add(_Label_MB_Unit_26)
        FrameModbus.Controls.Add(_Label_MB_Unit_27)
        FrameModbus.Controls.Add(_Label_MB_Unit_28)
        FrameModbus.Controls.Add(_Label_MB_Unit_29)
        FrameModbus.Controls.Add(_Label_MB_Unit_30)
        FrameModbus.Controls.Add(_Label_MB_Unit_31)
        FrameModbus.Controls.Add(_Label_MB_Name_16)
        FrameModbus.Controls.Add(_Label_MB_Name_17)
        FrameModbus.Controls.Add(_Label_MB_Name_18)
        FrameModbus.Controls.Add(_Label_MB_Name_19)
        FrameModbus.Controls.Add(_Label_MB_Name_20)
        FrameModbus.Controls.Add(_Label_MB_Name_21)
        FrameModbus.Controls.Add(_Label_MB_Name_22)
        FrameModbus.Controls.Add(_Label_MB_Name_23)
        FrameModbus.Controls.Add(_Label_MB_Name_24)
        FrameModbus.Controls.Add(_Label_MB_Name_25)
        FrameModbus.Controls.Add(_Label_MB_Name_26)
        FrameModbus.Controls.Add(_Label_MB_Name_27)
        FrameModbus.Controls.Add(_Label_MB_Name_28)
        FrameModbus.Controls.Add(_Label_MB_Name_29)
        FrameModbus.Controls.Add(_Label_MB_Name_30)
        FrameModbus.Controls.Add(_Label_MB_Name_31)
        FrameModbus.Controls.Add(_Digit_MB_14)
        FrameModbus.Controls.Add(_Digit_MB_13)
        FrameModbus.Controls.Add(_Digit_MB_12)
        FrameModbus.Controls.Add(_Digit_MB_11)
        FrameModbus.Controls.Add(_Digit_MB_10)
        FrameModbus.Controls.Add(_Digit_MB_9)
        FrameModbus.Controls.Add(_Digit_MB_8)
        FrameModbus.Controls.Add(_Digit_MB_7)
        FrameModbus.Controls.Add(_Digit_MB_6)
        FrameModbus.Controls.Add(_Digit_MB_5)
        FrameModbus.Controls.Add(_Digit_MB_4)
        FrameModbus.Controls.Add(_Digit_MB_3)
        FrameModbus.Controls.Add(_Digit_MB_2)
        FrameModbus.Controls.Add(_Digit_MB_1)
        FrameModbus.Controls.Add(_Digit_MB_0)
        FrameModbus.Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        FrameModbus.ForeColor = Color.White
        FrameModbus.Location = New Point(12, 3)
        FrameModbus.Name = "FrameModbus"
        FrameModbus.Padding = New Padding(0)
        FrameModbus.RightToLeft = RightToLeft.No
        FrameModbus.Size = New Size(622, 290)
        FrameModbus.TabIndex = 128
        FrameModbus.TabStop = False
        FrameModbus.Text = "Variables MODBUS"
        UpdateMBBut.BackColor = Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        UpdateMBBut.BackgroundImage = CType(resources.GetObject("UpdateMBBut.BackgroundImage"), Image)
        UpdateMBBut.BackgroundImageLayout = ImageLayout.Stretch
        UpdateMBBut.FlatAppearance.BorderSize = 0
        UpdateMBBut.FlatAppearance.MouseDownBackColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        UpdateMBBut.FlatAppearance.MouseOverBackColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        UpdateMBBut.FlatStyle = FlatStyle.Flat
        UpdateMBBut.Font = New Font("Segoe UI", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        UpdateMBBut.Location = New Point(531, 128)
        UpdateMBBut.Name = "UpdateMBBut"
        UpdateMBBut.Size = New Size(80, 33)
        UpdateMBBut.TabIndex = 243
        UpdateMBBut.Text = "Actualizar"
        UpdateMBBut.UseVisualStyleBackColor = False
        _Digit_MB_31.BackColor = Color.Black
        _Digit_MB_31.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_31.FlatStyle = FlatStyle.Flat
        _Digit_MB_31.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_31.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_31.Location = New Point(379, 260)
        _Digit_MB_31.Name = "_Digit_MB_31"
        _Digit_MB_31.Size = New Size(90, 17)
        _Digit_MB_31.TabIndex = 242
        _Digit_MB_31.Text = "0.0"
        _Digit_MB_31.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_30.BackColor = Color.Black
        _Digit_MB_30.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_30.FlatStyle = FlatStyle.Flat
        _Digit_MB_30.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_30.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_30.Location = New Point(379, 244)
        _Digit_MB_30.Name = "_Digit_MB_30"
        _Digit_MB_30.Size = New Size(90, 17)
        _Digit_MB_30.TabIndex = 241
        _Digit_MB_30.Text = "0.0"
        _Digit_MB_30.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_29.BackColor = Color.Black
        _Digit_MB_29.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_29.FlatStyle = FlatStyle.Flat
        _Digit_MB_29.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_29.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_29.Location = New Point(379, 228)
        _Digit_MB_29.Name = "_Digit_MB_29"
        _Digit_MB_29.Size = New Size(90, 17)
        _Digit_MB_29.TabIndex = 239
        _Digit_MB_29.Text = "0.0"
        _Digit_MB_29.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_28.BackColor = Color.Black
        _Digit_MB_28.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_28.FlatStyle = FlatStyle.Flat
        _Digit_MB_28.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_28.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_28.Location = New Point(379, 212)
        _Digit_MB_28.Name = "_Digit_MB_28"
        _Digit_MB_28.Size = New Size(90, 17)
        _Digit_MB_28.TabIndex = 240
        _Digit_MB_28.Text = "0.0"
        _Digit_MB_28.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_27.BackColor = Color.Black
        _Digit_MB_27.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_27.FlatStyle = FlatStyle.Flat
        _Digit_MB_27.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_27.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_27.Location = New Point(379, 196)
        _Digit_MB_27.Name = "_Digit_MB_27"
        _Digit_MB_27.Size = New Size(90, 17)
        _Digit_MB_27.TabIndex = 238
        _Digit_MB_27.Text = "0.0"
        _Digit_MB_27.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_26.BackColor = Color.Black
        _Digit_MB_26.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_26.FlatStyle = FlatStyle.Flat
        _Digit_MB_26.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_26.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_26.Location = New Point(379, 180)
        _Digit_MB_26.Name = "_Digit_MB_26"
        _Digit_MB_26.Size = New Size(90, 17)
        _Digit_MB_26.TabIndex = 237
        _Digit_MB_26.Text = "0.0"
        _Digit_MB_26.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_25.BackColor = Color.Black
        _Digit_MB_25.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_25.FlatStyle = FlatStyle.Flat
        _Digit_MB_25.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_25.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_25.Location = New Point(379, 164)
        _Digit_MB_25.Name = "_Digit_MB_25"
        _Digit_MB_25.Size = New Size(90, 17)
        _Digit_MB_25.TabIndex = 235
        _Digit_MB_25.Text = "0.0"
        _Digit_MB_25.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_24.BackColor = Color.Black
        _Digit_MB_24.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_24.FlatStyle = FlatStyle.Flat
        _Digit_MB_24.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_24.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_24.Location = New Point(379, 148)
        _Digit_MB_24.Name = "_Digit_MB_24"
        _Digit_MB_24.Size = New Size(90, 17)
        _Digit_MB_24.TabIndex = 236
        _Digit_MB_24.Text = "0.0"
        _Digit_MB_24.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_23.BackColor = Color.Black
        _Digit_MB_23.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_23.FlatStyle = FlatStyle.Flat
        _Digit_MB_23.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_23.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_23.Location = New Point(379, 132)
        _Digit_MB_23.Name = "_Digit_MB_23"
        _Digit_MB_23.Size = New Size(90, 17)
        _Digit_MB_23.TabIndex = 234
        _Digit_MB_23.Text = "0.0"
        _Digit_MB_23.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_22.BackColor = Color.Black
        _Digit_MB_22.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_22.FlatStyle = FlatStyle.Flat
        _Digit_MB_22.Font = New Font("Segoe UI", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        _Digit_MB_22.ForeColor = Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _Digit_MB_22.Location = New Point(379, 116)
        _Digit_MB_22.Name = "_Digit_MB_22"
        _Digit_MB_22.Size = New Size(90, 17)
        _Digit_MB_22.TabIndex = 233
        _Digit_MB_22.Text = "0.0"
        _Digit_MB_22.TextAlign = ContentAlignment.MiddleRight
        _Digit_MB_21.BackColor = Color.Black
        _Digit_MB_21.BorderStyle = BorderStyle.FixedSingle
        _Digit_MB_21.FlatStyle = FlatStyle.Flat

    End Sub

End Class
End Namespace
