Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        '_DataModulo_110
        '
        Me._DataModulo_110.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_109
        '
        Me._DataModulo_109.BackColor = System.Drawing.Color.Black
        Me._DataModulo_109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_109.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_109.Location = New System.Drawing.Point(633, 228)
        Me._DataModulo_109.Name = "_DataModulo_109"
        Me._DataModulo_109.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_109.TabIndex = 1342
        Me._DataModulo_109.Text = "0.0"
        Me._DataModulo_109.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_108
        '
        Me._DataModulo_108.BackColor = System.Drawing.Color.Black
        Me._DataModulo_108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_108.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_108.Location = New System.Drawing.Point(633, 212)
        Me._DataModulo_108.Name = "_DataModulo_108"
        Me._DataModulo_108.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_108.TabIndex = 1341
        Me._DataModulo_108.Text = "0.0"
        Me._DataModulo_108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_107
        '
        Me._UnitModulo_107.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_107.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_107.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_107.Location = New System.Drawing.Point(704, 196)
        Me._UnitModulo_107.Name = "_UnitModulo_107"
        Me._UnitModulo_107.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_107.TabIndex = 1340
        Me._UnitModulo_107.Text = "Waiting for data..."
        '
        '_UnitModulo_106
        '
        Me._UnitModulo_106.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_106.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_106.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_106.Location = New System.Drawing.Point(704, 180)
        Me._UnitModulo_106.Name = "_UnitModulo_106"
        Me._UnitModulo_106.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_106.TabIndex = 1339
        Me._UnitModulo_106.Text = "Waiting for data..."
        '
        '_UnitModulo_105
        '
        Me._UnitModulo_105.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_105.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_105.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_105.Location = New System.Drawing.Point(704, 164)
        Me._UnitModulo_105.Name = "_UnitModulo_105"
        Me._UnitModulo_105.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_105.TabIndex = 1338
        Me._UnitModulo_105.Text = "Waiting for data..."
        '
        '_DataModulo_107
        '
        Me._DataModulo_107.BackColor = System.Drawing.Color.Black
        Me._DataModulo_107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_107.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_107.Location = New System.Drawing.Point(633, 196)
        Me._DataModulo_107.Name = "_DataModulo_107"
        Me._DataModulo_107.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_107.TabIndex = 1337
        Me._DataModulo_107.Text = "0.0"
        Me._DataModulo_107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_106
        '
        Me._DataModulo_106.BackColor = System.Drawing.Color.Black
        Me._DataModulo_106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_106.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_106.Location = New System.Drawing.Point(633, 180)
        Me._DataModulo_106.Name = "_DataModulo_106"
        Me._DataModulo_106.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_106.TabIndex = 1336
        Me._DataModulo_106.Text = "0.0"
        Me._DataModulo_106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_105
        '
        Me._DataModulo_105.BackColor = System.Drawing.Color.Black
        Me._DataModulo_105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_105.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_105.Location = New System.Drawing.Point(633, 164)
        Me._DataModulo_105.Name = "_DataModulo_105"
        Me._DataModulo_105.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_105.TabIndex = 1335
        Me._DataModulo_105.Text = "0.0"
        Me._DataModulo_105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_104
        '
        Me._UnitModulo_104.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_104.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_104.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_104.Location = New System.Drawing.Point(704, 148)
        Me._UnitModulo_104.Name = "_UnitModulo_104"
        Me._UnitModulo_104.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_104.TabIndex = 1334
        Me._UnitModulo_104.Text = "Waiting for data..."
        '
        '_UnitModulo_103
        '
        Me._UnitModulo_103.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_103.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_103.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_103.Location = New System.Drawing.Point(704, 132)
        Me._UnitModulo_103.Name = "_UnitModulo_103"
        Me._UnitModulo_103.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_103.TabIndex = 1333
        Me._UnitModulo_103.Text = "Waiting for data..."
        '
        '_UnitModulo_102
        '
        Me._UnitModulo_102.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_102.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_102.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_102.Location = New System.Drawing.Point(704, 116)
        Me._UnitModulo_102.Name = "_UnitModulo_102"
        Me._UnitModulo_102.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_102.TabIndex = 1332
        Me._UnitModulo_102.Text = "Waiting for data..."
        '
        '_DataModulo_104
        '
        Me._DataModulo_104.BackColor = System.Drawing.Color.Black
        Me._DataModulo_104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_104.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_104.Location = New System.Drawing.Point(633, 148)
        Me._DataModulo_104.Name = "_DataModulo_104"
        Me._DataModulo_104.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_104.TabIndex = 1331
        Me._DataModulo_104.Text = "0.0"
        Me._DataModulo_104.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_103
        '
        Me._DataModulo_103.BackColor = System.Drawing.Color.Black
        Me._DataModulo_103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_103.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_103.Location = New System.Drawing.Point(633, 132)
        Me._DataModulo_103.Name = "_DataModulo_103"
        Me._DataModulo_103.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_103.TabIndex = 1330
        Me._DataModulo_103.Text = "0.0"
        Me._DataModulo_103.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_102
        '
        Me._DataModulo_102.BackColor = System.Drawing.Color.Black
        Me._DataModulo_102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_102.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_102.Location = New System.Drawing.Point(633, 116)
        Me._DataModulo_102.Name = "_DataModulo_102"
        Me._DataModulo_102.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_102.TabIndex = 1329
        Me._DataModulo_102.Text = "0.0"
        Me._DataModulo_102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_101
        '
        Me._UnitModulo_101.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_101.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_101.Location = New System.Drawing.Point(704, 100)
        Me._UnitModulo_101.Name = "_UnitModulo_101"
        Me._UnitModulo_101.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_101.TabIndex = 1328
        Me._UnitModulo_101.Text = "Waiting for data..."
        '
        '_UnitModulo_100
        '
        Me._UnitModulo_100.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_100.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_100.Location = New System.Drawing.Point(704, 84)
        Me._UnitModulo_100.Name = "_UnitModulo_100"
        Me._UnitModulo_100.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_100.TabIndex = 1327
        Me._UnitModulo_100.Text = "Waiting for data..."
        '
        '_UnitModulo_99
        '
        Me._UnitModulo_99.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_99.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_99.Location = New System.Drawing.Point(704, 68)
        Me._UnitModulo_99.Name = "_UnitModulo_99"
        Me._UnitModulo_99.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_99.TabIndex = 1326
        Me._UnitModulo_99.Text = "Waiting for data..."
        '
        '_DataModulo_101
        '
        Me._DataModulo_101.BackColor = System.Drawing.Color.Black
        Me._DataModulo_101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_101.Location = New System.Drawing.Point(633, 100)
        Me._DataModulo_101.Name = "_DataModulo_101"
        Me._DataModulo_101.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_101.TabIndex = 1325
        Me._DataModulo_101.Text = "0.0"
        Me._DataModulo_101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_100
        '
        Me._DataModulo_100.BackColor = System.Drawing.Color.Black
        Me._DataModulo_100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_100.Location = New System.Drawing.Point(633, 84)
        Me._DataModulo_100.Name = "_DataModulo_100"
        Me._DataModulo_100.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_100.TabIndex = 1324
        Me._DataModulo_100.Text = "0.0"
        Me._DataModulo_100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_99
        '
        Me._DataModulo_99.BackColor = System.Drawing.Color.Black
        Me._DataModulo_99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_99.Location = New System.Drawing.Point(633, 68)
        Me._DataModulo_99.Name = "_DataModulo_99"
        Me._DataModulo_99.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_99.TabIndex = 1323
        Me._DataModulo_99.Text = "0.0"
        Me._DataModulo_99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_98
        '
        Me._UnitModulo_98.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_98.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_98.Location = New System.Drawing.Point(704, 52)
        Me._UnitModulo_98.Name = "_UnitModulo_98"
        Me._UnitModulo_98.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_98.TabIndex = 1322
        Me._UnitModulo_98.Text = "Waiting for data..."
        '
        '_UnitModulo_97
        '
        Me._UnitModulo_97.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_97.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_97.Location = New System.Drawing.Point(704, 36)
        Me._UnitModulo_97.Name = "_UnitModulo_97"
        Me._UnitModulo_97.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_97.TabIndex = 1321
        Me._UnitModulo_97.Text = "Waiting for data..."
        '
        '_UnitModulo_96
        '
        Me._UnitModulo_96.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_96.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_96.Location = New System.Drawing.Point(704, 20)
        Me._UnitModulo_96.Name = "_UnitModulo_96"
        Me._UnitModulo_96.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_96.TabIndex = 1320
        Me._UnitModulo_96.Text = "Waiting for data..."
        '
        '_DataModulo_98
        '
        Me._DataModulo_98.BackColor = System.Drawing.Color.Black
        Me._DataModulo_98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_98.Location = New System.Drawing.Point(633, 52)
        Me._DataModulo_98.Name = "_DataModulo_98"
        Me._DataModulo_98.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_98.TabIndex = 1319
        Me._DataModulo_98.Text = "0.0"
        Me._DataModulo_98.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_97
        '
        Me._DataModulo_97.BackColor = System.Drawing.Color.Black
        Me._DataModulo_97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_97.Location = New System.Drawing.Point(633, 36)
        Me._DataModulo_97.Name = "_DataModulo_97"
        Me._DataModulo_97.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_97.TabIndex = 1318
        Me._DataModulo_97.Text = "0.0"
        Me._DataModulo_97.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_96
        '
        Me._DataModulo_96.BackColor = System.Drawing.Color.Black
        Me._DataModulo_96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_96.Location = New System.Drawing.Point(633, 20)
        Me._DataModulo_96.Name = "_DataModulo_96"
        Me._DataModulo_96.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_96.TabIndex = 1317
        Me._DataModulo_96.Text = "0.0"
        Me._DataModulo_96.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_96
        '
        Me._LabelModulo_96.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_96.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_96.Location = New System.Drawing.Point(513, 20)
        Me._LabelModulo_96.Name = "_LabelModulo_96"
        Me._LabelModulo_96.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_96.TabIndex = 1301
        Me._LabelModulo_96.Text = "Waiting for data..."
        Me._LabelModulo_96.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_97
        '
        Me._LabelModulo_97.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_97.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_97.Location = New System.Drawing.Point(513, 36)
        Me._LabelModulo_97.Name = "_LabelModulo_97"
        Me._LabelModulo_97.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_97.TabIndex = 1302
        Me._LabelModulo_97.Text = "Waiting for data..."
        Me._LabelModulo_97.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_98
        '
        Me._LabelModulo_98.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_98.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_98.Location = New System.Drawing.Point(513, 52)
        Me._LabelModulo_98.Name = "_LabelModulo_98"
        Me._LabelModulo_98.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_98.TabIndex = 1303
        Me._LabelModulo_98.Text = "Waiting for data..."
        Me._LabelModulo_98.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_99
        '
        Me._LabelModulo_99.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_99.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_99.Location = New System.Drawing.Point(513, 68)
        Me._LabelModulo_99.Name = "_LabelModulo_99"
        Me._LabelModulo_99.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_99.TabIndex = 1304
        Me._LabelModulo_99.Text = "Waiting for data..."
        Me._LabelModulo_99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_100
        '
        Me._LabelModulo_100.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_100.Location = New System.Drawing.Point(513, 84)
        Me._LabelModulo_100.Name = "_LabelModulo_100"
        Me._LabelModulo_100.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_100.TabIndex = 1305
        Me._LabelModulo_100.Text = "Waiting for data..."
        Me._LabelModulo_100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_101
        '
        Me._LabelModulo_101.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_101.Location = New System.Drawing.Point(513, 100)
        Me._LabelModulo_101.Name = "_LabelModulo_101"
        Me._LabelModulo_101.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_101.TabIndex = 1306
        Me._LabelModulo_101.Text = "Waiting for data..."
        Me._LabelModulo_101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_102
        '
        Me._LabelModulo_102.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_102.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_102.Location = New System.Drawing.Point(513, 116)
        Me._LabelModulo_102.Name = "_LabelModulo_102"
        Me._LabelModulo_102.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_102.TabIndex = 1307
        Me._LabelModulo_102.Text = "Waiting for data..."
        Me._LabelModulo_102.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_103
        '
        Me._LabelModulo_103.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_103.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_103.Location = New System.Drawing.Point(513, 132)
        Me._LabelModulo_103.Name = "_LabelModulo_103"
        Me._LabelModulo_103.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_103.TabIndex = 1308
        Me._LabelModulo_103.Text = "Waiting for data..."
        Me._LabelModulo_103.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_104
        '
        Me._LabelModulo_104.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_104.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_104.Location = New System.Drawing.Point(513, 148)
        Me._LabelModulo_104.Name = "_LabelModulo_104"
        Me._LabelModulo_104.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_104.TabIndex = 1309
        Me._LabelModulo_104.Text = "Waiting for data..."
        Me._LabelModulo_104.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_105
        '
        Me._LabelModulo_105.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_105.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_105.Location = New System.Drawing.Point(513, 164)
        Me._LabelModulo_105.Name = "_LabelModulo_105"
        Me._LabelModulo_105.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_105.TabIndex = 1310
        Me._LabelModulo_105.Text = "Waiting for data..."
        Me._LabelModulo_105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_106
        '
        Me._LabelModulo_106.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_106.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_106.Location = New System.Drawing.Point(513, 180)
        Me._LabelModulo_106.Name = "_LabelModulo_106"
        Me._LabelModulo_106.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_106.TabIndex = 1311
        Me._LabelModulo_106.Text = "Waiting for data..."
        Me._LabelModulo_106.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_107
        '
        Me._LabelModulo_107.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_107.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_107.Location = New System.Drawing.Point(513, 196)
        Me._LabelModulo_107.Name = "_LabelModulo_107"
        Me._LabelModulo_107.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_107.TabIndex = 1312
        Me._LabelModulo_107.Text = "Waiting for data..."
        Me._LabelModulo_107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_108
        '
        Me._LabelModulo_108.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_108.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_108.Location = New System.Drawing.Point(513, 212)
        Me._LabelModulo_108.Name = "_LabelModulo_108"
        Me._LabelModulo_108.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_108.TabIndex = 1313
        Me._LabelModulo_108.Text = "Waiting for data..."
        Me._LabelModulo_108.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_109
        '
        Me._LabelModulo_109.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_109.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_109.Location = New System.Drawing.Point(513, 228)
        Me._LabelModulo_109.Name = "_LabelModulo_109"
        Me._LabelModulo_109.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_109.TabIndex = 1314
        Me._LabelModulo_109.Text = "Waiting for data..."
        Me._LabelModulo_109.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_110
        '
        Me._LabelModulo_110.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_110.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_110.Location = New System.Drawing.Point(513, 244)
        Me._LabelModulo_110.Name = "_LabelModulo_110"
        Me._LabelModulo_110.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_110.TabIndex = 1315
        Me._LabelModulo_110.Text = "Waiting for data..."
        Me._LabelModulo_110.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_111
        '
        Me._LabelModulo_111.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_111.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_111.Location = New System.Drawing.Point(513, 260)
        Me._LabelModulo_111.Name = "_LabelModulo_111"
        Me._LabelModulo_111.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_111.TabIndex = 1316
        Me._LabelModulo_111.Text = "Waiting for data..."
        Me._LabelModulo_111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_91
        '
        Me._UnitModulo_91.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_91.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_91.Location = New System.Drawing.Point(454, 196)
        Me._UnitModulo_91.Name = "_UnitModulo_91"
        Me._UnitModulo_91.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_91.TabIndex = 1288
        Me._UnitModulo_91.Text = "Waiting for data..."
        '
        '_DataModulo_91
        '
        Me._DataModulo_91.BackColor = System.Drawing.Color.Black
        Me._DataModulo_91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_91.Location = New System.Drawing.Point(383, 196)
        Me._DataModulo_91.Name = "_DataModulo_91"
        Me._DataModulo_91.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_91.TabIndex = 1287
        Me._DataModulo_91.Text = "0.0"
        Me._DataModulo_91.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_90
        '
        Me._UnitModulo_90.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_90.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_90.Location = New System.Drawing.Point(454, 180)
        Me._UnitModulo_90.Name = "_UnitModulo_90"
        Me._UnitModulo_90.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_90.TabIndex = 1286
        Me._UnitModulo_90.Text = "Waiting for data..."
        '
        '_UnitModulo_89
        '
        Me._UnitModulo_89.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_89.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_89.Location = New System.Drawing.Point(454, 164)
        Me._UnitModulo_89.Name = "_UnitModulo_89"
        Me._UnitModulo_89.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_89.TabIndex = 1285
        Me._UnitModulo_89.Text = "Waiting for data..."
        '
        '_UnitModulo_88
        '
        Me._UnitModulo_88.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_88.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_88.Location = New System.Drawing.Point(454, 148)
        Me._UnitModulo_88.Name = "_UnitModulo_88"
        Me._UnitModulo_88.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_88.TabIndex = 1284
        Me._UnitModulo_88.Text = "Waiting for data..."
        '
        '_DataModulo_90
        '
        Me._DataModulo_90.BackColor = System.Drawing.Color.Black
        Me._DataModulo_90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_90.Location = New System.Drawing.Point(383, 180)
        Me._DataModulo_90.Name = "_DataModulo_90"
        Me._DataModulo_90.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_90.TabIndex = 1283
        Me._DataModulo_90.Text = "0.0"
        Me._DataModulo_90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_89
        '
        Me._DataModulo_89.BackColor = System.Drawing.Color.Black
        Me._DataModulo_89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_89.Location = New System.Drawing.Point(383, 164)
        Me._DataModulo_89.Name = "_DataModulo_89"
        Me._DataModulo_89.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_89.TabIndex = 1282
        Me._DataModulo_89.Text = "0.0"
        Me._DataModulo_89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_88
        '
        Me._DataModulo_88.BackColor = System.Drawing.Color.Black
        Me._DataModulo_88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_88.Location = New System.Drawing.Point(383, 148)
        Me._DataModulo_88.Name = "_DataModulo_88"
        Me._DataModulo_88.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_88.TabIndex = 1281
        Me._DataModulo_88.Text = "0.0"
        Me._DataModulo_88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_87
        '
        Me._UnitModulo_87.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_87.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_87.Location = New System.Drawing.Point(454, 132)
        Me._UnitModulo_87.Name = "_UnitModulo_87"
        Me._UnitModulo_87.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_87.TabIndex = 1280
        Me._UnitModulo_87.Text = "Waiting for data..."
        '
        '_UnitModulo_86
        '
        Me._UnitModulo_86.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_86.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_86.Location = New System.Drawing.Point(454, 116)
        Me._UnitModulo_86.Name = "_UnitModulo_86"
        Me._UnitModulo_86.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_86.TabIndex = 1279
        Me._UnitModulo_86.Text = "Waiting for data..."
        '
        '_UnitModulo_85
        '
        Me._UnitModulo_85.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_85.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_85.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_85.Location = New System.Drawing.Point(454, 100)
        Me._UnitModulo_85.Name = "_UnitModulo_85"
        Me._UnitModulo_85.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_85.TabIndex = 1278
        Me._UnitModulo_85.Text = "Waiting for data..."
        '
        '_DataModulo_87
        '
        Me._DataModulo_87.BackColor = System.Drawing.Color.Black
        Me._DataModulo_87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_87.Location = New System.Drawing.Point(383, 132)
        Me._DataModulo_87.Name = "_DataModulo_87"
        Me._DataModulo_87.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_87.TabIndex = 1277
        Me._DataModulo_87.Text = "0.0"
        Me._DataModulo_87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_86
        '
        Me._DataModulo_86.BackColor = System.Drawing.Color.Black
        Me._DataModulo_86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_86.Location = New System.Drawing.Point(383, 116)
        Me._DataModulo_86.Name = "_DataModulo_86"
        Me._DataModulo_86.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_86.TabIndex = 1276
        Me._DataModulo_86.Text = "0.0"
        Me._DataModulo_86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_85
        '
        Me._DataModulo_85.BackColor = System.Drawing.Color.Black
        Me._DataModulo_85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_85.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_85.Location = New System.Drawing.Point(383, 100)
        Me._DataModulo_85.Name = "_DataModulo_85"
        Me._DataModulo_85.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_85.TabIndex = 1275
        Me._DataModulo_85.Text = "0.0"
        Me._DataModulo_85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_84
        '
        Me._UnitModulo_84.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_84.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_84.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_84.Location = New System.Drawing.Point(454, 84)
        Me._UnitModulo_84.Name = "_UnitModulo_84"
        Me._UnitModulo_84.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_84.TabIndex = 1274
        Me._UnitModulo_84.Text = "Waiting for data..."
        '
        '_UnitModulo_83
        '
        Me._UnitModulo_83.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_83.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_83.Location = New System.Drawing.Point(454, 68)
        Me._UnitModulo_83.Name = "_UnitModulo_83"
        Me._UnitModulo_83.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_83.TabIndex = 1273
        Me._UnitModulo_83.Text = "Waiting for data..."
        '
        '_UnitModulo_82
        '
        Me._UnitModulo_82.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_82.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_82.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_82.Location = New System.Drawing.Point(454, 52)
        Me._UnitModulo_82.Name = "_UnitModulo_82"
        Me._UnitModulo_82.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_82.TabIndex = 1272
        Me._UnitModulo_82.Text = "Waiting for data..."
        '
        '_DataModulo_84
        '
        Me._DataModulo_84.BackColor = System.Drawing.Color.Black
        Me._DataModulo_84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_84.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_84.Location = New System.Drawing.Point(383, 84)
        Me._DataModulo_84.Name = "_DataModulo_84"
        Me._DataModulo_84.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_84.TabIndex = 1271
        Me._DataModulo_84.Text = "0.0"
        Me._DataModulo_84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_83
        '
        Me._DataModulo_83.BackColor = System.Drawing.Color.Black
        Me._DataModulo_83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_83.Location = New System.Drawing.Point(383, 68)
        Me._DataModulo_83.Name = "_DataModulo_83"
        Me._DataModulo_83.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_83.TabIndex = 1270
        Me._DataModulo_83.Text = "0.0"
        Me._DataModulo_83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_82
        '
        Me._DataModulo_82.BackColor = System.Drawing.Color.Black
        Me._DataModulo_82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_82.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_82.Location = New System.Drawing.Point(383, 52)
        Me._DataModulo_82.Name = "_DataModulo_82"
        Me._DataModulo_82.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_82.TabIndex = 1269
        Me._DataModulo_82.Text = "0.0"
        Me._DataModulo_82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_81
        '
        Me._UnitModulo_81.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_81.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_81.Location = New System.Drawing.Point(454, 36)
        Me._UnitModulo_81.Name = "_UnitModulo_81"
        Me._UnitModulo_81.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_81.TabIndex = 1268
        Me._UnitModulo_81.Text = "Waiting for data..."
        '
        '_DataModulo_81
        '
        Me._DataModulo_81.BackColor = System.Drawing.Color.Black
        Me._DataModulo_81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_81.Location = New System.Drawing.Point(383, 36)
        Me._DataModulo_81.Name = "_DataModulo_81"
        Me._DataModulo_81.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_81.TabIndex = 1267
        Me._DataModulo_81.Text = "0.0"
        Me._DataModulo_81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_81
        '
        Me._LabelModulo_81.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_81.Location = New System.Drawing.Point(263, 36)
        Me._LabelModulo_81.Name = "_LabelModulo_81"
        Me._LabelModulo_81.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_81.TabIndex = 1256
        Me._LabelModulo_81.Text = "Waiting for data..."
        Me._LabelModulo_81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_82
        '
        Me._LabelModulo_82.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_82.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_82.Location = New System.Drawing.Point(263, 52)
        Me._LabelModulo_82.Name = "_LabelModulo_82"
        Me._LabelModulo_82.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_82.TabIndex = 1257
        Me._LabelModulo_82.Text = "Waiting for data..."
        Me._LabelModulo_82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_83
        '
        Me._LabelModulo_83.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_83.Location = New System.Drawing.Point(263, 68)
        Me._LabelModulo_83.Name = "_LabelModulo_83"
        Me._LabelModulo_83.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_83.TabIndex = 1258
        Me._LabelModulo_83.Text = "Waiting for data..."
        Me._LabelModulo_83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_84
        '
        Me._LabelModulo_84.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_84.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_84.Location = New System.Drawing.Point(263, 84)
        Me._LabelModulo_84.Name = "_LabelModulo_84"
        Me._LabelModulo_84.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_84.TabIndex = 1259
        Me._LabelModulo_84.Text = "Waiting for data..."
        Me._LabelModulo_84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_85
        '
        Me._LabelModulo_85.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_85.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_85.Location = New System.Drawing.Point(263, 100)
        Me._LabelModulo_85.Name = "_LabelModulo_85"
        Me._LabelModulo_85.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_85.TabIndex = 1260
        Me._LabelModulo_85.Text = "Waiting for data..."
        Me._LabelModulo_85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_86
        '
        Me._LabelModulo_86.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_86.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_86.Location = New System.Drawing.Point(263, 116)
        Me._LabelModulo_86.Name = "_LabelModulo_86"
        Me._LabelModulo_86.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_86.TabIndex = 1261
        Me._LabelModulo_86.Text = "Waiting for data..."
        Me._LabelModulo_86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_87
        '
        Me._LabelModulo_87.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_87.Location = New System.Drawing.Point(263, 132)
        Me._LabelModulo_87.Name = "_LabelModulo_87"
        Me._LabelModulo_87.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_87.TabIndex = 1262
        Me._LabelModulo_87.Text = "Waiting for data..."
        Me._LabelModulo_87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_88
        '
        Me._LabelModulo_88.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_88.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_88.Location = New System.Drawing.Point(263, 148)
        Me._LabelModulo_88.Name = "_LabelModulo_88"
        Me._LabelModulo_88.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_88.TabIndex = 1263
        Me._LabelModulo_88.Text = "Waiting for data..."
        Me._LabelModulo_88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_89
        '
        Me._LabelModulo_89.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_89.Location = New System.Drawing.Point(263, 164)
        Me._LabelModulo_89.Name = "_LabelModulo_89"
        Me._LabelModulo_89.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_89.TabIndex = 1264
        Me._LabelModulo_89.Text = "Waiting for data..."
        Me._LabelModulo_89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_90
        '
        Me._LabelModulo_90.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_90.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_90.Location = New System.Drawing.Point(263, 180)
        Me._LabelModulo_90.Name = "_LabelModulo_90"
        Me._LabelModulo_90.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_90.TabIndex = 1265
        Me._LabelModulo_90.Text = "Waiting for data..."
        Me._LabelModulo_90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_91
        '
        Me._LabelModulo_91.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_91.Location = New System.Drawing.Point(263, 196)
        Me._LabelModulo_91.Name = "_LabelModulo_91"
        Me._LabelModulo_91.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_91.TabIndex = 1266
        Me._LabelModulo_91.Text = "Waiting for data..."
        Me._LabelModulo_91.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_80
        '
        Me._UnitModulo_80.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_80.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_80.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_80.Location = New System.Drawing.Point(454, 20)
        Me._UnitModulo_80.Name = "_UnitModulo_80"
        Me._UnitModulo_80.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_80.TabIndex = 1213
        Me._UnitModulo_80.Text = "Waiting for data..."
        '
        '_UnitModulo_79
        '
        Me._UnitModulo_79.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
End Namespace
