Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        '_DataModulo_63
        '
        Me._DataModulo_63.Location = New System.Drawing.Point(915, 260)
        Me._DataModulo_63.Name = "_DataModulo_63"
        Me._DataModulo_63.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_63.TabIndex = 948
        Me._DataModulo_63.Text = "0.0"
        Me._DataModulo_63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_62
        '
        Me._UnitModulo_62.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_62.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_62.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_62.Location = New System.Drawing.Point(986, 244)
        Me._UnitModulo_62.Name = "_UnitModulo_62"
        Me._UnitModulo_62.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_62.TabIndex = 947
        Me._UnitModulo_62.Text = "Waiting for data..."
        '
        '_DataModulo_62
        '
        Me._DataModulo_62.BackColor = System.Drawing.Color.Black
        Me._DataModulo_62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_62.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_62.Location = New System.Drawing.Point(915, 244)
        Me._DataModulo_62.Name = "_DataModulo_62"
        Me._DataModulo_62.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_62.TabIndex = 946
        Me._DataModulo_62.Text = "0.0"
        Me._DataModulo_62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_61
        '
        Me._UnitModulo_61.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_61.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_61.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_61.Location = New System.Drawing.Point(986, 228)
        Me._UnitModulo_61.Name = "_UnitModulo_61"
        Me._UnitModulo_61.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_61.TabIndex = 945
        Me._UnitModulo_61.Text = "Waiting for data..."
        '
        '_UnitModulo_60
        '
        Me._UnitModulo_60.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_60.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_60.Location = New System.Drawing.Point(986, 212)
        Me._UnitModulo_60.Name = "_UnitModulo_60"
        Me._UnitModulo_60.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_60.TabIndex = 944
        Me._UnitModulo_60.Text = "Waiting for data..."
        '
        '_UnitModulo_59
        '
        Me._UnitModulo_59.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_59.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_59.Location = New System.Drawing.Point(986, 196)
        Me._UnitModulo_59.Name = "_UnitModulo_59"
        Me._UnitModulo_59.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_59.TabIndex = 943
        Me._UnitModulo_59.Text = "Waiting for data..."
        '
        '_DataModulo_61
        '
        Me._DataModulo_61.BackColor = System.Drawing.Color.Black
        Me._DataModulo_61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_61.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_61.Location = New System.Drawing.Point(915, 228)
        Me._DataModulo_61.Name = "_DataModulo_61"
        Me._DataModulo_61.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_61.TabIndex = 942
        Me._DataModulo_61.Text = "0.0"
        Me._DataModulo_61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_60
        '
        Me._DataModulo_60.BackColor = System.Drawing.Color.Black
        Me._DataModulo_60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_60.Location = New System.Drawing.Point(915, 212)
        Me._DataModulo_60.Name = "_DataModulo_60"
        Me._DataModulo_60.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_60.TabIndex = 941
        Me._DataModulo_60.Text = "0.0"
        Me._DataModulo_60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_59
        '
        Me._DataModulo_59.BackColor = System.Drawing.Color.Black
        Me._DataModulo_59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_59.Location = New System.Drawing.Point(915, 196)
        Me._DataModulo_59.Name = "_DataModulo_59"
        Me._DataModulo_59.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_59.TabIndex = 940
        Me._DataModulo_59.Text = "0.0"
        Me._DataModulo_59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_58
        '
        Me._UnitModulo_58.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_58.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_58.Location = New System.Drawing.Point(986, 180)
        Me._UnitModulo_58.Name = "_UnitModulo_58"
        Me._UnitModulo_58.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_58.TabIndex = 939
        Me._UnitModulo_58.Text = "Waiting for data..."
        '
        '_UnitModulo_57
        '
        Me._UnitModulo_57.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_57.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_57.Location = New System.Drawing.Point(986, 164)
        Me._UnitModulo_57.Name = "_UnitModulo_57"
        Me._UnitModulo_57.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_57.TabIndex = 938
        Me._UnitModulo_57.Text = "Waiting for data..."
        '
        '_UnitModulo_56
        '
        Me._UnitModulo_56.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_56.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_56.Location = New System.Drawing.Point(986, 148)
        Me._UnitModulo_56.Name = "_UnitModulo_56"
        Me._UnitModulo_56.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_56.TabIndex = 937
        Me._UnitModulo_56.Text = "Waiting for data..."
        '
        '_DataModulo_58
        '
        Me._DataModulo_58.BackColor = System.Drawing.Color.Black
        Me._DataModulo_58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_58.Location = New System.Drawing.Point(915, 180)
        Me._DataModulo_58.Name = "_DataModulo_58"
        Me._DataModulo_58.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_58.TabIndex = 936
        Me._DataModulo_58.Text = "0.0"
        Me._DataModulo_58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_57
        '
        Me._DataModulo_57.BackColor = System.Drawing.Color.Black
        Me._DataModulo_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_57.Location = New System.Drawing.Point(915, 164)
        Me._DataModulo_57.Name = "_DataModulo_57"
        Me._DataModulo_57.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_57.TabIndex = 935
        Me._DataModulo_57.Text = "0.0"
        Me._DataModulo_57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_56
        '
        Me._DataModulo_56.BackColor = System.Drawing.Color.Black
        Me._DataModulo_56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_56.Location = New System.Drawing.Point(915, 148)
        Me._DataModulo_56.Name = "_DataModulo_56"
        Me._DataModulo_56.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_56.TabIndex = 934
        Me._DataModulo_56.Text = "0.0"
        Me._DataModulo_56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_55
        '
        Me._UnitModulo_55.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_55.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_55.Location = New System.Drawing.Point(986, 132)
        Me._UnitModulo_55.Name = "_UnitModulo_55"
        Me._UnitModulo_55.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_55.TabIndex = 933
        Me._UnitModulo_55.Text = "Waiting for data..."
        '
        '_UnitModulo_54
        '
        Me._UnitModulo_54.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_54.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_54.Location = New System.Drawing.Point(986, 116)
        Me._UnitModulo_54.Name = "_UnitModulo_54"
        Me._UnitModulo_54.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_54.TabIndex = 932
        Me._UnitModulo_54.Text = "Waiting for data..."
        '
        '_UnitModulo_53
        '
        Me._UnitModulo_53.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_53.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_53.Location = New System.Drawing.Point(986, 100)
        Me._UnitModulo_53.Name = "_UnitModulo_53"
        Me._UnitModulo_53.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_53.TabIndex = 931
        Me._UnitModulo_53.Text = "Waiting for data..."
        '
        '_DataModulo_55
        '
        Me._DataModulo_55.BackColor = System.Drawing.Color.Black
        Me._DataModulo_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_55.Location = New System.Drawing.Point(915, 132)
        Me._DataModulo_55.Name = "_DataModulo_55"
        Me._DataModulo_55.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_55.TabIndex = 930
        Me._DataModulo_55.Text = "0.0"
        Me._DataModulo_55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_54
        '
        Me._DataModulo_54.BackColor = System.Drawing.Color.Black
        Me._DataModulo_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_54.Location = New System.Drawing.Point(915, 116)
        Me._DataModulo_54.Name = "_DataModulo_54"
        Me._DataModulo_54.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_54.TabIndex = 929
        Me._DataModulo_54.Text = "0.0"
        Me._DataModulo_54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_53
        '
        Me._DataModulo_53.BackColor = System.Drawing.Color.Black
        Me._DataModulo_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_53.Location = New System.Drawing.Point(915, 100)
        Me._DataModulo_53.Name = "_DataModulo_53"
        Me._DataModulo_53.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_53.TabIndex = 928
        Me._DataModulo_53.Text = "0.0"
        Me._DataModulo_53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_52
        '
        Me._UnitModulo_52.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_52.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_52.Location = New System.Drawing.Point(986, 84)
        Me._UnitModulo_52.Name = "_UnitModulo_52"
        Me._UnitModulo_52.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_52.TabIndex = 927
        Me._UnitModulo_52.Text = "Waiting for data..."
        '
        '_UnitModulo_51
        '
        Me._UnitModulo_51.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_51.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_51.Location = New System.Drawing.Point(986, 68)
        Me._UnitModulo_51.Name = "_UnitModulo_51"
        Me._UnitModulo_51.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_51.TabIndex = 926
        Me._UnitModulo_51.Text = "Waiting for data..."
        '
        '_UnitModulo_50
        '
        Me._UnitModulo_50.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_50.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_50.Location = New System.Drawing.Point(986, 52)
        Me._UnitModulo_50.Name = "_UnitModulo_50"
        Me._UnitModulo_50.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_50.TabIndex = 925
        Me._UnitModulo_50.Text = "Waiting for data..."
        '
        '_DataModulo_52
        '
        Me._DataModulo_52.BackColor = System.Drawing.Color.Black
        Me._DataModulo_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_52.Location = New System.Drawing.Point(915, 84)
        Me._DataModulo_52.Name = "_DataModulo_52"
        Me._DataModulo_52.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_52.TabIndex = 924
        Me._DataModulo_52.Text = "0.0"
        Me._DataModulo_52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_51
        '
        Me._DataModulo_51.BackColor = System.Drawing.Color.Black
        Me._DataModulo_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_51.Location = New System.Drawing.Point(915, 68)
        Me._DataModulo_51.Name = "_DataModulo_51"
        Me._DataModulo_51.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_51.TabIndex = 923
        Me._DataModulo_51.Text = "0.0"
        Me._DataModulo_51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_50
        '
        Me._DataModulo_50.BackColor = System.Drawing.Color.Black
        Me._DataModulo_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_50.Location = New System.Drawing.Point(915, 52)
        Me._DataModulo_50.Name = "_DataModulo_50"
        Me._DataModulo_50.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_50.TabIndex = 922
        Me._DataModulo_50.Text = "0.0"
        Me._DataModulo_50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_49
        '
        Me._UnitModulo_49.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_49.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_49.Location = New System.Drawing.Point(986, 36)
        Me._UnitModulo_49.Name = "_UnitModulo_49"
        Me._UnitModulo_49.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_49.TabIndex = 921
        Me._UnitModulo_49.Text = "Waiting for data..."
        '
        '_UnitModulo_48
        '
        Me._UnitModulo_48.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_48.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_48.Location = New System.Drawing.Point(986, 20)
        Me._UnitModulo_48.Name = "_UnitModulo_48"
        Me._UnitModulo_48.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_48.TabIndex = 920
        Me._UnitModulo_48.Text = "Waiting for data..."
        '
        '_UnitModulo_47
        '
        Me._UnitModulo_47.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_47.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_47.Location = New System.Drawing.Point(704, 260)
        Me._UnitModulo_47.Name = "_UnitModulo_47"
        Me._UnitModulo_47.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_47.TabIndex = 919
        Me._UnitModulo_47.Text = "Waiting for data..."
        '
        '_DataModulo_49
        '
        Me._DataModulo_49.BackColor = System.Drawing.Color.Black
        Me._DataModulo_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_49.Location = New System.Drawing.Point(915, 36)
        Me._DataModulo_49.Name = "_DataModulo_49"
        Me._DataModulo_49.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_49.TabIndex = 918
        Me._DataModulo_49.Text = "0.0"
        Me._DataModulo_49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_48
        '
        Me._DataModulo_48.BackColor = System.Drawing.Color.Black
        Me._DataModulo_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_48.Location = New System.Drawing.Point(915, 20)
        Me._DataModulo_48.Name = "_DataModulo_48"
        Me._DataModulo_48.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_48.TabIndex = 917
        Me._DataModulo_48.Text = "0.0"
        Me._DataModulo_48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_47
        '
        Me._DataModulo_47.BackColor = System.Drawing.Color.Black
        Me._DataModulo_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_47.Location = New System.Drawing.Point(633, 260)
        Me._DataModulo_47.Name = "_DataModulo_47"
        Me._DataModulo_47.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_47.TabIndex = 916
        Me._DataModulo_47.Text = "0.0"
        Me._DataModulo_47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_46
        '
        Me._UnitModulo_46.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_46.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_46.Location = New System.Drawing.Point(704, 244)
        Me._UnitModulo_46.Name = "_UnitModulo_46"
        Me._UnitModulo_46.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_46.TabIndex = 915
        Me._UnitModulo_46.Text = "Waiting for data..."
        '
        '_UnitModulo_45
        '
        Me._UnitModulo_45.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_45.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_45.Location = New System.Drawing.Point(704, 228)
        Me._UnitModulo_45.Name = "_UnitModulo_45"
        Me._UnitModulo_45.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_45.TabIndex = 914
        Me._UnitModulo_45.Text = "Waiting for data..."
        '
        '_UnitModulo_44
        '
        Me._UnitModulo_44.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_44.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_44.Location = New System.Drawing.Point(704, 212)
        Me._UnitModulo_44.Name = "_UnitModulo_44"
        Me._UnitModulo_44.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_44.TabIndex = 913
        Me._UnitModulo_44.Text = "Waiting for data..."
        '
        '_DataModulo_46
        '
        Me._DataModulo_46.BackColor = System.Drawing.Color.Black
        Me._DataModulo_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_46.Location = New System.Drawing.Point(633, 244)
        Me._DataModulo_46.Name = "_DataModulo_46"
        Me._DataModulo_46.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_46.TabIndex = 912
        Me._DataModulo_46.Text = "0.0"
        Me._DataModulo_46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_45
        '
        Me._DataModulo_45.BackColor = System.Drawing.Color.Black
        Me._DataModulo_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_45.Location = New System.Drawing.Point(633, 228)
        Me._DataModulo_45.Name = "_DataModulo_45"
        Me._DataModulo_45.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_45.TabIndex = 911
        Me._DataModulo_45.Text = "0.0"
        Me._DataModulo_45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_44
        '
        Me._DataModulo_44.BackColor = System.Drawing.Color.Black
        Me._DataModulo_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_44.Location = New System.Drawing.Point(633, 212)
        Me._DataModulo_44.Name = "_DataModulo_44"
        Me._DataModulo_44.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_44.TabIndex = 910
        Me._DataModulo_44.Text = "0.0"
        Me._DataModulo_44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_43
        '
        Me._UnitModulo_43.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_43.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_43.Location = New System.Drawing.Point(704, 196)
        Me._UnitModulo_43.Name = "_UnitModulo_43"
        Me._UnitModulo_43.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_43.TabIndex = 909
        Me._UnitModulo_43.Text = "Waiting for data..."
        '
        '_UnitModulo_42
        '
        Me._UnitModulo_42.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_42.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_42.Location = New System.Drawing.Point(704, 180)
        Me._UnitModulo_42.Name = "_UnitModulo_42"
        Me._UnitModulo_42.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_42.TabIndex = 908
        Me._UnitModulo_42.Text = "Waiting for data..."
        '
        '_UnitModulo_41
        '
        Me._UnitModulo_41.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_41.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_41.Location = New System.Drawing.Point(704, 164)
        Me._UnitModulo_41.Name = "_UnitModulo_41"
        Me._UnitModulo_41.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_41.TabIndex = 907
        Me._UnitModulo_41.Text = "Waiting for data..."
        '
        '_DataModulo_43
        '
        Me._DataModulo_43.BackColor = System.Drawing.Color.Black
        Me._DataModulo_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_43.Location = New System.Drawing.Point(633, 196)
        Me._DataModulo_43.Name = "_DataModulo_43"
        Me._DataModulo_43.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_43.TabIndex = 906
        Me._DataModulo_43.Text = "0.0"
        Me._DataModulo_43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_42
        '
        Me._DataModulo_42.BackColor = System.Drawing.Color.Black
        Me._DataModulo_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_42.Location = New System.Drawing.Point(633, 180)
        Me._DataModulo_42.Name = "_DataModulo_42"
        Me._DataModulo_42.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_42.TabIndex = 905
        Me._DataModulo_42.Text = "0.0"
        Me._DataModulo_42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_41
        '
        Me._DataModulo_41.BackColor = System.Drawing.Color.Black
        Me._DataModulo_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_41.Location = New System.Drawing.Point(633, 164)
        Me._DataModulo_41.Name = "_DataModulo_41"
        Me._DataModulo_41.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_41.TabIndex = 904
        Me._DataModulo_41.Text = "0.0"
        Me._DataModulo_41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_40
        '
        Me._UnitModulo_40.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_40.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_40.Location = New System.Drawing.Point(704, 148)
        Me._UnitModulo_40.Name = "_UnitModulo_40"
        Me._UnitModulo_40.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_40.TabIndex = 903
        Me._UnitModulo_40.Text = "Waiting for data..."
        '
        '_UnitModulo_39
        '
        Me._UnitModulo_39.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_39.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_39.Location = New System.Drawing.Point(704, 132)
        Me._UnitModulo_39.Name = "_UnitModulo_39"
        Me._UnitModulo_39.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_39.TabIndex = 902
        Me._UnitModulo_39.Text = "Waiting for data..."
        '
        '_UnitModulo_38
        '
        Me._UnitModulo_38.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_38.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_38.Location = New System.Drawing.Point(704, 116)
        Me._UnitModulo_38.Name = "_UnitModulo_38"
        Me._UnitModulo_38.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_38.TabIndex = 901
        Me._UnitModulo_38.Text = "Waiting for data..."
        '
        '_DataModulo_40
        '
        Me._DataModulo_40.BackColor = System.Drawing.Color.Black
        Me._DataModulo_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_40.Location = New System.Drawing.Point(633, 148)
        Me._DataModulo_40.Name = "_DataModulo_40"
        Me._DataModulo_40.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_40.TabIndex = 900
        Me._DataModulo_40.Text = "0.0"
        Me._DataModulo_40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_39
        '
        Me._DataModulo_39.BackColor = System.Drawing.Color.Black
        Me._DataModulo_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_39.Location = New System.Drawing.Point(633, 132)
        Me._DataModulo_39.Name = "_DataModulo_39"
        Me._DataModulo_39.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_39.TabIndex = 899
        Me._DataModulo_39.Text = "0.0"
        Me._DataModulo_39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_38
        '
        Me._DataModulo_38.BackColor = System.Drawing.Color.Black
        Me._DataModulo_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_38.Location = New System.Drawing.Point(633, 116)
        Me._DataModulo_38.Name = "_DataModulo_38"
        Me._DataModulo_38.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_38.TabIndex = 898
        Me._DataModulo_38.Text = "0.0"
        Me._DataModulo_38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_37
        '
        Me._UnitModulo_37.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_37.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_37.Location = New System.Drawing.Point(704, 100)
        Me._UnitModulo_37.Name = "_UnitModulo_37"
        Me._UnitModulo_37.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_37.TabIndex = 897
        Me._UnitModulo_37.Text = "Waiting for data..."
        '
        '_UnitModulo_36
        '
        Me._UnitModulo_36.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_36.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_36.Location = New System.Drawing.Point(704, 84)
        Me._UnitModulo_36.Name = "_UnitModulo_36"
        Me._UnitModulo_36.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_36.TabIndex = 896
        Me._UnitModulo_36.Text = "Waiting for data..."
        '
        '_UnitModulo_35
        '
        Me._UnitModulo_35.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_35.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_35.Location = New System.Drawing.Point(704, 68)
        Me._UnitModulo_35.Name = "_UnitModulo_35"
        Me._UnitModulo_35.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_35.TabIndex = 895
        Me._UnitModulo_35.Text = "Waiting for data..."
        '
        '_DataModulo_37
        '
        Me._DataModulo_37.BackColor = System.Drawing.Color.Black
        Me._DataModulo_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_37.Location = New System.Drawing.Point(633, 100)
        Me._DataModulo_37.Name = "_DataModulo_37"
        Me._DataModulo_37.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_37.TabIndex = 894
        Me._DataModulo_37.Text = "0.0"
        Me._DataModulo_37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_36
        '
        Me._DataModulo_36.BackColor = System.Drawing.Color.Black
        Me._DataModulo_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_36.Location = New System.Drawing.Point(633, 84)
        Me._DataModulo_36.Name = "_DataModulo_36"
        Me._DataModulo_36.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_36.TabIndex = 893
        Me._DataModulo_36.Text = "0.0"
        Me._DataModulo_36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_35
        '
        Me._DataModulo_35.BackColor = System.Drawing.Color.Black
        Me._DataModulo_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_35.Location = New System.Drawing.Point(633, 68)
        Me._DataModulo_35.Name = "_DataModulo_35"
        Me._DataModulo_35.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_35.TabIndex = 892
        Me._DataModulo_35.Text = "0.0"
        Me._DataModulo_35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_34
        '
        Me._UnitModulo_34.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_34.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_34.Location = New System.Drawing.Point(704, 52)
        Me._UnitModulo_34.Name = "_UnitModulo_34"
        Me._UnitModulo_34.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_34.TabIndex = 891
        Me._UnitModulo_34.Text = "Waiting for data..."
        '
        '_UnitModulo_33
        '
        Me._UnitModulo_33.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_33.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_33.Location = New System.Drawing.Point(704, 36)
        Me._UnitModulo_33.Name = "_UnitModulo_33"
        Me._UnitModulo_33.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_33.TabIndex = 890
        Me._UnitModulo_33.Text = "Waiting for data..."
        '
        '_UnitModulo_32
        '
        Me._UnitModulo_32.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_32.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_32.Location = New System.Drawing.Point(704, 20)
        Me._UnitModulo_32.Name = "_UnitModulo_32"
        Me._UnitModulo_32.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_32.TabIndex = 889
        Me._UnitModulo_32.Text = "Waiting for data..."
        '
        '_DataModulo_34
        '
        Me._DataModulo_34.BackColor = System.Drawing.Color.Black
        Me._DataModulo_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_34.Location = New System.Drawing.Point(633, 52)
        Me._DataModulo_34.Name = "_DataModulo_34"
        Me._DataModulo_34.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_34.TabIndex = 888
        Me._DataModulo_34.Text = "0.0"
        Me._DataModulo_34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_33
        '
        Me._DataModulo_33.BackColor = System.Drawing.Color.Black
        Me._DataModulo_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_33.Location = New System.Drawing.Point(633, 36)
        Me._DataModulo_33.Name = "_DataModulo_33"
        Me._DataModulo_33.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_33.TabIndex = 887
        Me._DataModulo_33.Text = "0.0"
        Me._DataModulo_33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_32
        '
        Me._DataModulo_32.BackColor = System.Drawing.Color.Black
        Me._DataModulo_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_32.Location = New System.Drawing.Point(633, 20)
        Me._DataModulo_32.Name = "_DataModulo_32"
        Me._DataModulo_32.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_32.TabIndex = 886
        Me._DataModulo_32.Text = "0.0"
        Me._DataModulo_32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_14
        '
        Me._UnitModulo_14.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_14.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_14.Location = New System.Drawing.Point(193, 244)
        Me._UnitModulo_14.Name = "_UnitModulo_14"
        Me._UnitModulo_14.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_14.TabIndex = 851
        Me._UnitModulo_14.Text = "Waiting for data..."
        '
        '_UnitModulo_13
        '
        Me._UnitModulo_13.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_13.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_13.Location = New System.Drawing.Point(193, 228)
        Me._UnitModulo_13.Name = "_UnitModulo_13"
        Me._UnitModulo_13.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_13.TabIndex = 850
        Me._UnitModulo_13.Text = "Waiting for data..."
        '
        '_UnitModulo_12
        '
        Me._UnitModulo_12.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_12.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_12.Location = New System.Drawing.Point(193, 212)
        Me._UnitModulo_12.Name = "_UnitModulo_12"
        Me._UnitModulo_12.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_12.TabIndex = 849
        Me._UnitModulo_12.Text = "Waiting for data..."
        '
        '_DataModulo_14
        '
        Me._DataModulo_14.BackColor = System.Drawing.Color.Black
        Me._DataModulo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_14.Location = New System.Drawing.Point(122, 244)
        Me._DataModulo_14.Name = "_DataModulo_14"
        Me._DataModulo_14.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_14.TabIndex = 848
        Me._DataModulo_14.Text = "0.0"
        Me._DataModulo_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_13
        '
        Me._DataModulo_13.BackColor = System.Drawing.Color.Black
        Me._DataModulo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_13.Location = New System.Drawing.Point(122, 228)
        Me._DataModulo_13.Name = "_DataModulo_13"
        Me._DataModulo_13.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_13.TabIndex = 847
        Me._DataModulo_13.Text = "0.0"
        Me._DataModulo_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_12
        '
        Me._DataModulo_12.BackColor = System.Drawing.Color.Black
        Me._DataModulo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_12.Location = New System.Drawing.Point(122, 212)
        Me._DataModulo_12.Name = "_DataModulo_12"
        Me._DataModulo_12.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_12.TabIndex = 846
        Me._DataModulo_12.Text = "0.0"
        Me._DataModulo_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_11
        '
        Me._UnitModulo_11.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_11.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_11.Location = New System.Drawing.Point(193, 196)
        Me._UnitModulo_11.Name = "_UnitModulo_11"
        Me._UnitModulo_11.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_11.TabIndex = 845
        Me._UnitModulo_11.Text = "Waiting for data..."
        '
        '_UnitModulo_10
        '
        Me._UnitModulo_10.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_10.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_10.Location = New System.Drawing.Point(193, 180)
        Me._UnitModulo_10.Name = "_UnitModulo_10"
        Me._UnitModulo_10.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_10.TabIndex = 844
        Me._UnitModulo_10.Text = "Waiting for data..."
        '
        '_UnitModulo_9
        '
        Me._UnitModulo_9.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_9.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_9.Location = New System.Drawing.Point(193, 164)
        Me._UnitModulo_9.Name = "_UnitModulo_9"
        Me._UnitModulo_9.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_9.TabIndex = 843
        Me._UnitModulo_9.Text = "Waiting for data..."
        '
        '_DataModulo_11
        '
        Me._DataModulo_11.BackColor = System.Drawing.Color.Black
        Me._DataModulo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_11.Location = New System.Drawing.Point(122, 196)
        Me._DataModulo_11.Name = "_DataModulo_11"
        Me._DataModulo_11.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_11.TabIndex = 842
        Me._DataModulo_11.Text = "0.0"
        Me._DataModulo_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_10
        '
        Me._DataModulo_10.BackColor = System.Drawing.Color.Black
        Me._DataModulo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_10.Location = New System.Drawing.Point(122, 180)
        Me._DataModulo_10.Name = "_DataModulo_10"
        Me._DataModulo_10.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_10.TabIndex = 841
        Me._DataModulo_10.Text = "0.0"
        Me._DataModulo_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_9
        '
        Me._DataModulo_9.BackColor = System.Drawing.Color.Black
        Me._DataModulo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_9.Location = New System.Drawing.Point(122, 164)
        Me._DataModulo_9.Name = "_DataModulo_9"
        Me._DataModulo_9.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_9.TabIndex = 840
        Me._DataModulo_9.Text = "0.0"
        Me._DataModulo_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_8
        '
        Me._UnitModulo_8.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_8.ForeColor = System.Drawing.Color.White
    End Sub
End Class
End Namespace
