Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class T_Real_Telrolio
    Inherits System.Windows.Forms.Form

    'Descartar reemplazos de formulario llamados por el Diseñador de Windows Forms.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._Led_D_0 = New System.Windows.Forms.Panel
        Me._Led_D_1 = New System.Windows.Forms.Panel
        Me._Led_D_2 = New System.Windows.Forms.Panel
        Me._Led_D_3 = New System.Windows.Forms.Panel
        Me._Led_D_4 = New System.Windows.Forms.Panel
        Me._Led_D_5 = New System.Windows.Forms.Panel
        Me._Led_D_7 = New System.Windows.Forms.Panel
        Me._Led_D_6 = New System.Windows.Forms.Panel
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._Digit_AUX_3 = New System.Windows.Forms.Label
        Me._Digit_AUX_2 = New System.Windows.Forms.Label
        Me._Digit_AUX_0 = New System.Windows.Forms.Label
        Me._Digit_AUX_1 = New System.Windows.Forms.Label
        Me._Label_AUX_Name_0 = New System.Windows.Forms.Label
        Me._Label_AUX_Name_1 = New System.Windows.Forms.Label
        Me._Label_AUX_Name_2 = New System.Windows.Forms.Label
        Me._Label_AUX_Name_3 = New System.Windows.Forms.Label
        Me._Label_AUX_Unit_0 = New System.Windows.Forms.Label
        Me._Label_AUX_Unit_1 = New System.Windows.Forms.Label
        Me._Label_AUX_Unit_2 = New System.Windows.Forms.Label
        Me._Label_AUX_Unit_3 = New System.Windows.Forms.Label
        Me._Digit_AN_3 = New System.Windows.Forms.Label
        Me._Digit_AN_2 = New System.Windows.Forms.Label
        Me._Digit_AN_0 = New System.Windows.Forms.Label
        Me._Digit_AN_1 = New System.Windows.Forms.Label
        Me._Label_AN_Name_0 = New System.Windows.Forms.Label
        Me._Label_AN_Name_1 = New System.Windows.Forms.Label
        Me._Label_AN_Name_2 = New System.Windows.Forms.Label
        Me._Label_AN_Name_3 = New System.Windows.Forms.Label
        Me._Label_AN_Unit_0 = New System.Windows.Forms.Label
        Me._Label_AN_Unit_1 = New System.Windows.Forms.Label
        Me._Label_AN_Unit_2 = New System.Windows.Forms.Label
        Me._Label_AN_Unit_3 = New System.Windows.Forms.Label
        Me.FrameRMat = New System.Windows.Forms.GroupBox
        Me._Digit_RMAT_7 = New System.Windows.Forms.Label
        Me._Digit_RMAT_6 = New System.Windows.Forms.Label
        Me._Digit_RMAT_5 = New System.Windows.Forms.Label
        Me._Digit_RMAT_4 = New System.Windows.Forms.Label
        Me._Digit_RMAT_3 = New System.Windows.Forms.Label
        Me._Digit_RMAT_2 = New System.Windows.Forms.Label
        Me._Digit_RMAT_1 = New System.Windows.Forms.Label
        Me._Digit_RMAT_0 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_0 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_1 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_2 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_3 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_4 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_5 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_6 = New System.Windows.Forms.Label
        Me._Label_RMAT_Name_7 = New System.Windows.Forms.Label
        Me.FrameCMat = New System.Windows.Forms.GroupBox
        Me._Label_MAT_Name_0 = New System.Windows.Forms.Label
        Me._Label_MAT_Name_1 = New System.Windows.Forms.Label
        Me._Label_MAT_Name_2 = New System.Windows.Forms.Label
        Me._Label_MAT_Name_3 = New System.Windows.Forms.Label
        Me._Label_MAT_Unit_0 = New System.Windows.Forms.Label
        Me._Label_MAT_Unit_1 = New System.Windows.Forms.Label
        Me._Label_MAT_Unit_2 = New System.Windows.Forms.Label
        Me._Label_MAT_Unit_3 = New System.Windows.Forms.Label
        Me._Digit_MAT_3 = New System.Windows.Forms.Label
        Me._Digit_MAT_2 = New System.Windows.Forms.Label
        Me._Digit_MAT_1 = New System.Windows.Forms.Label
        Me._Digit_MAT_0 = New System.Windows.Forms.Label
        Me.RTCText = New System.Windows.Forms.Label
        Me.Titulo = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me._Led_F_0 = New System.Windows.Forms.Panel
        Me._Led_F_1 = New System.Windows.Forms.Panel
        Me._Led_F_2 = New System.Windows.Forms.Panel
        Me._Led_F_3 = New System.Windows.Forms.Panel
        Me._Led_F_4 = New System.Windows.Forms.Panel
        Me._Led_F_5 = New System.Windows.Forms.Panel
        Me._Led_F_7 = New System.Windows.Forms.Panel
        Me._Led_F_6 = New System.Windows.Forms.Panel
        Me._Led_F_8 = New System.Windows.Forms.Panel
        Me._Led_F_9 = New System.Windows.Forms.Panel
        Me._Led_F_10 = New System.Windows.Forms.Panel
        Me._Led_F_11 = New System.Windows.Forms.Panel
        Me._Led_F_12 = New System.Windows.Forms.Panel
        Me._Led_F_13 = New System.Windows.Forms.Panel
        Me._Led_F_14 = New System.Windows.Forms.Panel
        Me._Led_F_15 = New System.Windows.Forms.Panel
        Me._Label4_0 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Label4_3 = New System.Windows.Forms.Label
        Me._Label4_4 = New System.Windows.Forms.Label
        Me._Label4_5 = New System.Windows.Forms.Label
        Me._Label4_6 = New System.Windows.Forms.Label
        Me._Label4_7 = New System.Windows.Forms.Label
        Me._Label4_8 = New System.Windows.Forms.Label
        Me._Label4_9 = New System.Windows.Forms.Label
        Me._Label4_10 = New System.Windows.Forms.Label
        Me._Label4_11 = New System.Windows.Forms.Label
        Me._Label4_12 = New System.Windows.Forms.Label
        Me._Label4_13 = New System.Windows.Forms.Label
        Me._Label4_14 = New System.Windows.Forms.Label
        Me._Label4_15 = New System.Windows.Forms.Label
        Me.PatronLedApagado = New System.Windows.Forms.Panel
        Me.PatronLedEncendido = New System.Windows.Forms.Panel
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.FrameRMat.SuspendLayout()
        Me.FrameCMat.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.Transparent
        Me.Frame2.Controls.Add(Me._Led_D_0)
        Me.Frame2.Controls.Add(Me._Led_D_1)
        Me.Frame2.Controls.Add(Me._Led_D_2)
        Me.Frame2.Controls.Add(Me._Led_D_3)
        Me.Frame2.Controls.Add(Me._Led_D_4)
        Me.Frame2.Controls.Add(Me._Led_D_5)
        Me.Frame2.Controls.Add(Me._Led_D_7)
        Me.Frame2.Controls.Add(Me._Led_D_6)
        Me.Frame2.Controls.Add(Me._Label1_7)
        Me.Frame2.Controls.Add(Me._Label1_6)
        Me.Frame2.Controls.Add(Me._Label1_5)
        Me.Frame2.Controls.Add(Me._Label1_4)
        Me.Frame2.Controls.Add(Me._Label1_3)
        Me.Frame2.Controls.Add(Me._Label1_2)
        Me.Frame2.Controls.Add(Me._Label1_1)
        Me.Frame2.Controls.Add(Me._Label1_0)
        Me.Frame2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Frame2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(17, 271)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(350, 95)
        Me.Frame2.TabIndex = 84
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Entradas digitales"
        '
        '_Led_D_0
        '
        Me._Led_D_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_0.Location = New System.Drawing.Point(278, 40)
        Me._Led_D_0.Name = "_Led_D_0"
        Me._Led_D_0.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_0.TabIndex = 118
        '
        '_Led_D_1
        '
        Me._Led_D_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_1.Location = New System.Drawing.Point(246, 40)
        Me._Led_D_1.Name = "_Led_D_1"
        Me._Led_D_1.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_1.TabIndex = 119
        '
        '_Led_D_2
        '
        Me._Led_D_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_2.Location = New System.Drawing.Point(214, 40)
        Me._Led_D_2.Name = "_Led_D_2"
        Me._Led_D_2.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_2.TabIndex = 120
        '
        '_Led_D_3
        '
        Me._Led_D_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_3.Location = New System.Drawing.Point(182, 40)
        Me._Led_D_3.Name = "_Led_D_3"
        Me._Led_D_3.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_3.TabIndex = 121
        '
        '_Led_D_4
        '
        Me._Led_D_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_4.Location = New System.Drawing.Point(148, 40)
        Me._Led_D_4.Name = "_Led_D_4"
        Me._Led_D_4.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_4.TabIndex = 122
        '
        '_Led_D_5
        '
        Me._Led_D_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_5.Location = New System.Drawing.Point(116, 40)
        Me._Led_D_5.Name = "_Led_D_5"
        Me._Led_D_5.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_5.TabIndex = 123
        '
        '_Led_D_7
        '
        Me._Led_D_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_7.Location = New System.Drawing.Point(52, 40)
        Me._Led_D_7.Name = "_Led_D_7"
        Me._Led_D_7.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_7.TabIndex = 124
        '
        '_Led_D_6
        '
        Me._Led_D_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_6.Location = New System.Drawing.Point(84, 40)
        Me._Led_D_6.Name = "_Led_D_6"
        Me._Led_D_6.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_6.TabIndex = 125
        '
        '_Label1_7
        '
        Me._Label1_7.AutoSize = True
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.Location = New System.Drawing.Point(50, 55)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(22, 15)
        Me._Label1_7.TabIndex = 117
        Me._Label1_7.Text = "D7"
        '
        '_Label1_6
        '
        Me._Label1_6.AutoSize = True
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.Location = New System.Drawing.Point(83, 55)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(23, 15)
        Me._Label1_6.TabIndex = 116
        Me._Label1_6.Text = "D6"
        '
        '_Label1_5
        '
        Me._Label1_5.AutoSize = True
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.Location = New System.Drawing.Point(115, 55)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(23, 15)
        Me._Label1_5.TabIndex = 115
        Me._Label1_5.Text = "D5"
        '
        '_Label1_4
        '
        Me._Label1_4.AutoSize = True
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.Location = New System.Drawing.Point(147, 55)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(23, 15)
        Me._Label1_4.TabIndex = 114
        Me._Label1_4.Text = "D4"
        '
        '_Label1_3
        '
        Me._Label1_3.AutoSize = True
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.Location = New System.Drawing.Point(179, 55)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(23, 15)
        Me._Label1_3.TabIndex = 113
        Me._Label1_3.Text = "D3"
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.Location = New System.Drawing.Point(212, 55)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(23, 15)
        Me._Label1_2.TabIndex = 112
        Me._Label1_2.Text = "D2"
        '
        '_Label1_1
        '
        Me._Label1_1.AutoSize = True
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.Location = New System.Drawing.Point(243, 55)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(21, 15)
        Me._Label1_1.TabIndex = 111
        Me._Label1_1.Text = "D1"
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.Location = New System.Drawing.Point(276, 55)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(23, 15)
        Me._Label1_0.TabIndex = 110
        Me._Label1_0.Text = "D0"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.Transparent
        Me.Frame1.Controls.Add(Me._Digit_AUX_3)
        Me.Frame1.Controls.Add(Me._Digit_AUX_2)
        Me.Frame1.Controls.Add(Me._Digit_AUX_0)
        Me.Frame1.Controls.Add(Me._Digit_AUX_1)
        Me.Frame1.Controls.Add(Me._Label_AUX_Name_0)
        Me.Frame1.Controls.Add(Me._Label_AUX_Name_1)
        Me.Frame1.Controls.Add(Me._Label_AUX_Name_2)
        Me.Frame1.Controls.Add(Me._Label_AUX_Name_3)
        Me.Frame1.Controls.Add(Me._Label_AUX_Unit_0)
        Me.Frame1.Controls.Add(Me._Label_AUX_Unit_1)
        Me.Frame1.Controls.Add(Me._Label_AUX_Unit_2)
        Me.Frame1.Controls.Add(Me._Label_AUX_Unit_3)
        Me.Frame1.Controls.Add(Me._Digit_AN_3)
        Me.Frame1.Controls.Add(Me._Digit_AN_2)
        Me.Frame1.Controls.Add(Me._Digit_AN_0)
        Me.Frame1.Controls.Add(Me._Digit_AN_1)
        Me.Frame1.Controls.Add(Me._Label_AN_Name_0)
        Me.Frame1.Controls.Add(Me._Label_AN_Name_1)
        Me.Frame1.Controls.Add(Me._Label_AN_Name_2)
        Me.Frame1.Controls.Add(Me._Label_AN_Name_3)
        Me.Frame1.Controls.Add(Me._Label_AN_Unit_0)
        Me.Frame1.Controls.Add(Me._Label_AN_Unit_1)
        Me.Frame1.Controls.Add(Me._Label_AN_Unit_2)
        Me.Frame1.Controls.Add(Me._Label_AN_Unit_3)
        Me.Frame1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Frame1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Frame1.Location = New System.Drawing.Point(19, 20)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(710, 168)
        Me.Frame1.TabIndex = 85
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Entradas analógicas"
        '
        '_Digit_AUX_3
        '
        Me._Digit_AUX_3.BackColor = System.Drawing.Color.Black
        Me._Digit_AUX_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AUX_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AUX_3.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AUX_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AUX_3.Location = New System.Drawing.Point(491, 114)
        Me._Digit_AUX_3.Name = "_Digit_AUX_3"
        Me._Digit_AUX_3.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AUX_3.TabIndex = 38
        Me._Digit_AUX_3.Text = "0.0"
        Me._Digit_AUX_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AUX_2
        '
        Me._Digit_AUX_2.BackColor = System.Drawing.Color.Black
        Me._Digit_AUX_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AUX_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AUX_2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AUX_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AUX_2.Location = New System.Drawing.Point(491, 86)
        Me._Digit_AUX_2.Name = "_Digit_AUX_2"
        Me._Digit_AUX_2.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AUX_2.TabIndex = 37
        Me._Digit_AUX_2.Text = "0.0"
        Me._Digit_AUX_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AUX_0
        '
        Me._Digit_AUX_0.BackColor = System.Drawing.Color.Black
        Me._Digit_AUX_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AUX_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AUX_0.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AUX_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AUX_0.Location = New System.Drawing.Point(491, 30)
        Me._Digit_AUX_0.Name = "_Digit_AUX_0"
        Me._Digit_AUX_0.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AUX_0.TabIndex = 36
        Me._Digit_AUX_0.Text = "0.0"
        Me._Digit_AUX_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AUX_1
        '
        Me._Digit_AUX_1.BackColor = System.Drawing.Color.Black
        Me._Digit_AUX_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AUX_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AUX_1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AUX_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AUX_1.Location = New System.Drawing.Point(491, 58)
        Me._Digit_AUX_1.Name = "_Digit_AUX_1"
        Me._Digit_AUX_1.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AUX_1.TabIndex = 35
        Me._Digit_AUX_1.Text = "0.0"
        Me._Digit_AUX_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_AUX_Name_0
        '
        Me._Label_AUX_Name_0.Location = New System.Drawing.Point(351, 39)
        Me._Label_AUX_Name_0.Name = "_Label_AUX_Name_0"
        Me._Label_AUX_Name_0.Size = New System.Drawing.Size(140, 20)
        Me._Label_AUX_Name_0.TabIndex = 34
        Me._Label_AUX_Name_0.Text = "Analogica 0:"
        Me._Label_AUX_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AUX_Name_1
        '
        Me._Label_AUX_Name_1.Location = New System.Drawing.Point(351, 66)
        Me._Label_AUX_Name_1.Name = "_Label_AUX_Name_1"
        Me._Label_AUX_Name_1.Size = New System.Drawing.Size(140, 20)
        Me._Label_AUX_Name_1.TabIndex = 33
        Me._Label_AUX_Name_1.Text = "Analogica 1:"
        Me._Label_AUX_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AUX_Name_2
        '
        Me._Label_AUX_Name_2.Location = New System.Drawing.Point(351, 93)
        Me._Label_AUX_Name_2.Name = "_Label_AUX_Name_2"
        Me._Label_AUX_Name_2.Size = New System.Drawing.Size(140, 20)
        Me._Label_AUX_Name_2.TabIndex = 32
        Me._Label_AUX_Name_2.Text = "Analogica 2:"
        Me._Label_AUX_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AUX_Name_3
        '
        Me._Label_AUX_Name_3.Location = New System.Drawing.Point(351, 120)
        Me._Label_AUX_Name_3.Name = "_Label_AUX_Name_3"
        Me._Label_AUX_Name_3.Size = New System.Drawing.Size(140, 20)
        Me._Label_AUX_Name_3.TabIndex = 31
        Me._Label_AUX_Name_3.Text = "Analogica 3:"
        Me._Label_AUX_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AUX_Unit_0
        '
        Me._Label_AUX_Unit_0.Location = New System.Drawing.Point(633, 39)
        Me._Label_AUX_Unit_0.Name = "_Label_AUX_Unit_0"
        Me._Label_AUX_Unit_0.Size = New System.Drawing.Size(64, 20)
        Me._Label_AUX_Unit_0.TabIndex = 30
        Me._Label_AUX_Unit_0.Text = "Unidad"
        '
        '_Label_AUX_Unit_1
        '
        Me._Label_AUX_Unit_1.Location = New System.Drawing.Point(633, 66)
        Me._Label_AUX_Unit_1.Name = "_Label_AUX_Unit_1"
        Me._Label_AUX_Unit_1.Size = New System.Drawing.Size(64, 20)
        Me._Label_AUX_Unit_1.TabIndex = 29
        Me._Label_AUX_Unit_1.Text = "Unidad"
        '
        '_Label_AUX_Unit_2
        '
        Me._Label_AUX_Unit_2.Location = New System.Drawing.Point(633, 93)
        Me._Label_AUX_Unit_2.Name = "_Label_AUX_Unit_2"
        Me._Label_AUX_Unit_2.Size = New System.Drawing.Size(64, 20)
        Me._Label_AUX_Unit_2.TabIndex = 28
        Me._Label_AUX_Unit_2.Text = "Unidad"
        '
        '_Label_AUX_Unit_3
        '
        Me._Label_AUX_Unit_3.Location = New System.Drawing.Point(633, 120)
        Me._Label_AUX_Unit_3.Name = "_Label_AUX_Unit_3"
        Me._Label_AUX_Unit_3.Size = New System.Drawing.Size(64, 20)
        Me._Label_AUX_Unit_3.TabIndex = 27
        Me._Label_AUX_Unit_3.Text = "Unidad"
        '
        '_Digit_AN_3
        '
        Me._Digit_AN_3.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AN_3.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_3.Location = New System.Drawing.Point(141, 114)
        Me._Digit_AN_3.Name = "_Digit_AN_3"
        Me._Digit_AN_3.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AN_3.TabIndex = 26
        Me._Digit_AN_3.Text = "0.0"
        Me._Digit_AN_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AN_2
        '
        Me._Digit_AN_2.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AN_2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_2.Location = New System.Drawing.Point(141, 86)
        Me._Digit_AN_2.Name = "_Digit_AN_2"
        Me._Digit_AN_2.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AN_2.TabIndex = 25
        Me._Digit_AN_2.Text = "0.0"
        Me._Digit_AN_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AN_0
        '
        Me._Digit_AN_0.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AN_0.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_0.Location = New System.Drawing.Point(141, 30)
        Me._Digit_AN_0.Name = "_Digit_AN_0"
        Me._Digit_AN_0.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AN_0.TabIndex = 24
        Me._Digit_AN_0.Text = "0.0"
        Me._Digit_AN_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AN_1
        '
        Me._Digit_AN_1.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_AN_1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_1.Location = New System.Drawing.Point(141, 58)
        Me._Digit_AN_1.Name = "_Digit_AN_1"
        Me._Digit_AN_1.Size = New System.Drawing.Size(143, 29)
        Me._Digit_AN_1.TabIndex = 23
        Me._Digit_AN_1.Text = "0.0"
        Me._Digit_AN_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_AN_Name_0
        '
        Me._Label_AN_Name_0.Location = New System.Drawing.Point(1, 39)
        Me._Label_AN_Name_0.Name = "_Label_AN_Name_0"
        Me._Label_AN_Name_0.Size = New System.Drawing.Size(140, 20)
        Me._Label_AN_Name_0.TabIndex = 21
        Me._Label_AN_Name_0.Text = "Analogica 0:"
        Me._Label_AN_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Name_1
        '
        Me._Label_AN_Name_1.Location = New System.Drawing.Point(1, 66)
        Me._Label_AN_Name_1.Name = "_Label_AN_Name_1"
        Me._Label_AN_Name_1.Size = New System.Drawing.Size(140, 20)
        Me._Label_AN_Name_1.TabIndex = 20
        Me._Label_AN_Name_1.Text = "Analogica 1:"
        Me._Label_AN_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Name_2
        '
        Me._Label_AN_Name_2.Location = New System.Drawing.Point(1, 93)
        Me._Label_AN_Name_2.Name = "_Label_AN_Name_2"
        Me._Label_AN_Name_2.Size = New System.Drawing.Size(140, 20)
        Me._Label_AN_Name_2.TabIndex = 19
        Me._Label_AN_Name_2.Text = "Analogica 2:"
        Me._Label_AN_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Name_3
        '
        Me._Label_AN_Name_3.Location = New System.Drawing.Point(1, 120)
        Me._Label_AN_Name_3.Name = "_Label_AN_Name_3"
        Me._Label_AN_Name_3.Size = New System.Drawing.Size(140, 20)
        Me._Label_AN_Name_3.TabIndex = 18
        Me._Label_AN_Name_3.Text = "Analogica 3:"
        Me._Label_AN_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Unit_0
        '
        Me._Label_AN_Unit_0.Location = New System.Drawing.Point(283, 39)
        Me._Label_AN_Unit_0.Name = "_Label_AN_Unit_0"
        Me._Label_AN_Unit_0.Size = New System.Drawing.Size(64, 20)
        Me._Label_AN_Unit_0.TabIndex = 17
        Me._Label_AN_Unit_0.Text = "Unidad"
        '
        '_Label_AN_Unit_1
        '
        Me._Label_AN_Unit_1.Location = New System.Drawing.Point(283, 66)
        Me._Label_AN_Unit_1.Name = "_Label_AN_Unit_1"
        Me._Label_AN_Unit_1.Size = New System.Drawing.Size(64, 20)
        Me._Label_AN_Unit_1.TabIndex = 16
        Me._Label_AN_Unit_1.Text = "Unidad"
        '
        '_Label_AN_Unit_2
        '
        Me._Label_AN_Unit_2.Location = New System.Drawing.Point(283, 93)
        Me._Label_AN_Unit_2.Name = "_Label_AN_Unit_2"
        Me._Label_AN_Unit_2.Size = New System.Drawing.Size(64, 20)
        Me._Label_AN_Unit_2.TabIndex = 15
        Me._Label_AN_Unit_2.Text = "Unidad"
        '
        '_Label_AN_Unit_3
        '
        Me._Label_AN_Unit_3.Location = New System.Drawing.Point(283, 120)
        Me._Label_AN_Unit_3.Name = "_Label_AN_Unit_3"
        Me._Label_AN_Unit_3.Size = New System.Drawing.Size(64, 20)
        Me._Label_AN_Unit_3.TabIndex = 14
        Me._Label_AN_Unit_3.Text = "Unidad"
        '
        'FrameRMat
        '
        Me.FrameRMat.BackColor = System.Drawing.Color.Transparent
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_7)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_6)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_5)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_4)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_3)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_2)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_1)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_0)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_0)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_1)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_2)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_3)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_4)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_5)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_6)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_7)
        Me.FrameRMat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameRMat.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRMat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameRMat.Location = New System.Drawing.Point(379, 271)
        Me.FrameRMat.Name = "FrameRMat"
        Me.FrameRMat.Size = New System.Drawing.Size(350, 255)
        Me.FrameRMat.TabIndex = 117
        Me.FrameRMat.TabStop = False
        Me.FrameRMat.Text = "Registros matemáticos"
        '
        '_Digit_RMAT_7
        '
        Me._Digit_RMAT_7.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_7.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_7.Location = New System.Drawing.Point(126, 212)
        Me._Digit_RMAT_7.Name = "_Digit_RMAT_7"
        Me._Digit_RMAT_7.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_7.TabIndex = 282
        Me._Digit_RMAT_7.Text = "0.0"
        Me._Digit_RMAT_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_6
        '
        Me._Digit_RMAT_6.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_6.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_6.Location = New System.Drawing.Point(126, 185)
        Me._Digit_RMAT_6.Name = "_Digit_RMAT_6"
        Me._Digit_RMAT_6.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_6.TabIndex = 281
        Me._Digit_RMAT_6.Text = "0.0"
        Me._Digit_RMAT_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_5
        '
        Me._Digit_RMAT_5.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_5.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_5.Location = New System.Drawing.Point(126, 157)
        Me._Digit_RMAT_5.Name = "_Digit_RMAT_5"
        Me._Digit_RMAT_5.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_5.TabIndex = 279
        Me._Digit_RMAT_5.Text = "0.0"
        Me._Digit_RMAT_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_4
        '
        Me._Digit_RMAT_4.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_4.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_4.Location = New System.Drawing.Point(126, 129)
        Me._Digit_RMAT_4.Name = "_Digit_RMAT_4"
        Me._Digit_RMAT_4.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_4.TabIndex = 280
        Me._Digit_RMAT_4.Text = "0.0"
        Me._Digit_RMAT_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_3
        '
        Me._Digit_RMAT_3.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_3.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_3.Location = New System.Drawing.Point(126, 102)
        Me._Digit_RMAT_3.Name = "_Digit_RMAT_3"
        Me._Digit_RMAT_3.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_3.TabIndex = 278
        Me._Digit_RMAT_3.Text = "0.0"
        Me._Digit_RMAT_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_2
        '
        Me._Digit_RMAT_2.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_2.Location = New System.Drawing.Point(126, 74)
        Me._Digit_RMAT_2.Name = "_Digit_RMAT_2"
        Me._Digit_RMAT_2.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_2.TabIndex = 277
        Me._Digit_RMAT_2.Text = "0.0"
        Me._Digit_RMAT_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_1
        '
        Me._Digit_RMAT_1.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_1.Location = New System.Drawing.Point(126, 46)
        Me._Digit_RMAT_1.Name = "_Digit_RMAT_1"
        Me._Digit_RMAT_1.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_1.TabIndex = 275
        Me._Digit_RMAT_1.Text = "0.0"
        Me._Digit_RMAT_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_0
        '
        Me._Digit_RMAT_0.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_0.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_0.Location = New System.Drawing.Point(126, 18)
        Me._Digit_RMAT_0.Name = "_Digit_RMAT_0"
        Me._Digit_RMAT_0.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_0.TabIndex = 276
        Me._Digit_RMAT_0.Text = "0.0"
        Me._Digit_RMAT_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_RMAT_Name_0
        '
        Me._Label_RMAT_Name_0.Location = New System.Drawing.Point(5, 28)
        Me._Label_RMAT_Name_0.Name = "_Label_RMAT_Name_0"
        Me._Label_RMAT_Name_0.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_0.TabIndex = 258
        Me._Label_RMAT_Name_0.Text = "M0:"
        Me._Label_RMAT_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_1
        '
        Me._Label_RMAT_Name_1.Location = New System.Drawing.Point(5, 55)
        Me._Label_RMAT_Name_1.Name = "_Label_RMAT_Name_1"
        Me._Label_RMAT_Name_1.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_1.TabIndex = 257
        Me._Label_RMAT_Name_1.Text = "M1:"
        Me._Label_RMAT_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_2
        '
        Me._Label_RMAT_Name_2.Location = New System.Drawing.Point(5, 83)
        Me._Label_RMAT_Name_2.Name = "_Label_RMAT_Name_2"
        Me._Label_RMAT_Name_2.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_2.TabIndex = 256
        Me._Label_RMAT_Name_2.Text = "M2:"
        Me._Label_RMAT_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_3
        '
        Me._Label_RMAT_Name_3.Location = New System.Drawing.Point(5, 111)
        Me._Label_RMAT_Name_3.Name = "_Label_RMAT_Name_3"
        Me._Label_RMAT_Name_3.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_3.TabIndex = 255
        Me._Label_RMAT_Name_3.Text = "M3:"
        Me._Label_RMAT_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_4
        '
        Me._Label_RMAT_Name_4.Location = New System.Drawing.Point(5, 138)
        Me._Label_RMAT_Name_4.Name = "_Label_RMAT_Name_4"
        Me._Label_RMAT_Name_4.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_4.TabIndex = 254
        Me._Label_RMAT_Name_4.Text = "M4:"
        Me._Label_RMAT_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_5
        '
        Me._Label_RMAT_Name_5.Location = New System.Drawing.Point(5, 166)
        Me._Label_RMAT_Name_5.Name = "_Label_RMAT_Name_5"
        Me._Label_RMAT_Name_5.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_5.TabIndex = 253
        Me._Label_RMAT_Name_5.Text = "M5:"
        Me._Label_RMAT_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_6
        '
        Me._Label_RMAT_Name_6.Location = New System.Drawing.Point(5, 194)
        Me._Label_RMAT_Name_6.Name = "_Label_RMAT_Name_6"
        Me._Label_RMAT_Name_6.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_6.TabIndex = 252
        Me._Label_RMAT_Name_6.Text = "M6:"
        Me._Label_RMAT_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_7
        '
        Me._Label_RMAT_Name_7.Location = New System.Drawing.Point(5, 222)
        Me._Label_RMAT_Name_7.Name = "_Label_RMAT_Name_7"
        Me._Label_RMAT_Name_7.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_7.TabIndex = 251
        Me._Label_RMAT_Name_7.Text = "M7:"
        Me._Label_RMAT_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameCMat
        '
        Me.FrameCMat.BackColor = System.Drawing.Color.Transparent
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_0)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_1)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_2)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_3)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_0)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_1)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_2)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_3)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_3)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_2)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_1)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_0)
        Me.FrameCMat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameCMat.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCMat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameCMat.Location = New System.Drawing.Point(17, 376)
        Me.FrameCMat.Name = "FrameCMat"
        Me.FrameCMat.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCMat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCMat.Size = New System.Drawing.Size(350, 150)
        Me.FrameCMat.TabIndex = 118
        Me.FrameCMat.TabStop = False
        Me.FrameCMat.Text = "Canales matemáticos"
        '
        '_Label_MAT_Name_0
        '
        Me._Label_MAT_Name_0.Location = New System.Drawing.Point(5, 32)
        Me._Label_MAT_Name_0.Name = "_Label_MAT_Name_0"
        Me._Label_MAT_Name_0.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_0.TabIndex = 209
        Me._Label_MAT_Name_0.Text = "Matematico 0:"
        Me._Label_MAT_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_1
        '
        Me._Label_MAT_Name_1.Location = New System.Drawing.Point(3, 60)
        Me._Label_MAT_Name_1.Name = "_Label_MAT_Name_1"
        Me._Label_MAT_Name_1.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_1.TabIndex = 208
        Me._Label_MAT_Name_1.Text = "Matematico 1:"
        Me._Label_MAT_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_2
        '
        Me._Label_MAT_Name_2.Location = New System.Drawing.Point(3, 88)
        Me._Label_MAT_Name_2.Name = "_Label_MAT_Name_2"
        Me._Label_MAT_Name_2.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_2.TabIndex = 207
        Me._Label_MAT_Name_2.Text = "Matematico 2:"
        Me._Label_MAT_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_3
        '
        Me._Label_MAT_Name_3.Location = New System.Drawing.Point(3, 115)
        Me._Label_MAT_Name_3.Name = "_Label_MAT_Name_3"
        Me._Label_MAT_Name_3.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_3.TabIndex = 206
        Me._Label_MAT_Name_3.Text = "Matematico 3:"
        Me._Label_MAT_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Unit_0
        '
        Me._Label_MAT_Unit_0.Location = New System.Drawing.Point(269, 32)
        Me._Label_MAT_Unit_0.Name = "_Label_MAT_Unit_0"
        Me._Label_MAT_Unit_0.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_0.TabIndex = 193
        Me._Label_MAT_Unit_0.Text = "Unidad 0"
        '
        '_Label_MAT_Unit_1
        '
        Me._Label_MAT_Unit_1.Location = New System.Drawing.Point(269, 60)
        Me._Label_MAT_Unit_1.Name = "_Label_MAT_Unit_1"
        Me._Label_MAT_Unit_1.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_1.TabIndex = 192
        Me._Label_MAT_Unit_1.Text = "Unidad 0"
        '
        '_Label_MAT_Unit_2
        '
        Me._Label_MAT_Unit_2.Location = New System.Drawing.Point(269, 88)
        Me._Label_MAT_Unit_2.Name = "_Label_MAT_Unit_2"
        Me._Label_MAT_Unit_2.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_2.TabIndex = 191
        Me._Label_MAT_Unit_2.Text = "Unidad 0"
        '
        '_Label_MAT_Unit_3
        '
        Me._Label_MAT_Unit_3.Location = New System.Drawing.Point(269, 115)
        Me._Label_MAT_Unit_3.Name = "_Label_MAT_Unit_3"
        Me._Label_MAT_Unit_3.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_3.TabIndex = 190
        Me._Label_MAT_Unit_3.Text = "Unidad 0"
        '
        '_Digit_MAT_3
        '
        Me._Digit_MAT_3.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_3.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_3.Location = New System.Drawing.Point(126, 106)
        Me._Digit_MAT_3.Name = "_Digit_MAT_3"
        Me._Digit_MAT_3.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_3.TabIndex = 214
        Me._Digit_MAT_3.Text = "0.0"
        Me._Digit_MAT_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_2
        '
        Me._Digit_MAT_2.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_2.Location = New System.Drawing.Point(126, 78)
        Me._Digit_MAT_2.Name = "_Digit_MAT_2"
        Me._Digit_MAT_2.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_2.TabIndex = 213
        Me._Digit_MAT_2.Text = "0.0"
        Me._Digit_MAT_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_1
        '
        Me._Digit_MAT_1.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_1.Location = New System.Drawing.Point(126, 51)
        Me._Digit_MAT_1.Name = "_Digit_MAT_1"
        Me._Digit_MAT_1.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_1.TabIndex = 211
        Me._Digit_MAT_1.Text = "0.0"
        Me._Digit_MAT_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_0
        '
        Me._Digit_MAT_0.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_0.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_0.Location = New System.Drawing.Point(126, 23)
        Me._Digit_MAT_0.Name = "_Digit_MAT_0"
        Me._Digit_MAT_0.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_0.TabIndex = 212
        Me._Digit_MAT_0.Text = "0.0"
        Me._Digit_MAT_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RTCText
        '
        Me.RTCText.Location = New System.Drawing.Point(56, 1)
        Me.RTCText.Name = "RTCText"
        Me.RTCText.Size = New System.Drawing.Size(206, 20)
        Me.RTCText.TabIndex = 119
        Me.RTCText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Titulo
        '
        Me.Titulo.Location = New System.Drawing.Point(315, 3)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(161, 20)
        Me.Titulo.TabIndex = 120
        Me.Titulo.Text = "Tiempo real"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.Transparent
        Me.Frame4.Controls.Add(Me._Led_F_0)
        Me.Frame4.Controls.Add(Me._Led_F_1)
        Me.Frame4.Controls.Add(Me._Led_F_2)
        Me.Frame4.Controls.Add(Me._Led_F_3)
        Me.Frame4.Controls.Add(Me._Led_F_4)
        Me.Frame4.Controls.Add(Me._Led_F_5)
        Me.Frame4.Controls.Add(Me._Led_F_7)
        Me.Frame4.Controls.Add(Me._Led_F_6)
        Me.Frame4.Controls.Add(Me._Led_F_8)
        Me.Frame4.Controls.Add(Me._Led_F_9)
        Me.Frame4.Controls.Add(Me._Led_F_10)
        Me.Frame4.Controls.Add(Me._Led_F_11)
        Me.Frame4.Controls.Add(Me._Led_F_12)
        Me.Frame4.Controls.Add(Me._Led_F_13)
        Me.Frame4.Controls.Add(Me._Led_F_14)
        Me.Frame4.Controls.Add(Me._Led_F_15)
        Me.Frame4.Controls.Add(Me._Label4_0)
        Me.Frame4.Controls.Add(Me._Label4_1)
        Me.Frame4.Controls.Add(Me._Label4_2)
        Me.Frame4.Controls.Add(Me._Label4_3)
        Me.Frame4.Controls.Add(Me._Label4_4)
        Me.Frame4.Controls.Add(Me._Label4_5)
        Me.Frame4.Controls.Add(Me._Label4_6)
        Me.Frame4.Controls.Add(Me._Label4_7)
        Me.Frame4.Controls.Add(Me._Label4_8)
        Me.Frame4.Controls.Add(Me._Label4_9)
        Me.Frame4.Controls.Add(Me._Label4_10)
        Me.Frame4.Controls.Add(Me._Label4_11)
        Me.Frame4.Controls.Add(Me._Label4_12)
        Me.Frame4.Controls.Add(Me._Label4_13)
        Me.Frame4.Controls.Add(Me._Label4_14)
        Me.Frame4.Controls.Add(Me._Label4_15)
        Me.Frame4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Frame4.Location = New System.Drawing.Point(18, 188)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(710, 82)
        Me.Frame4.TabIndex = 121
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Flags"
        '
        '_Led_F_0
        '
        Me._Led_F_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_0.Location = New System.Drawing.Point(650, 33)
        Me._Led_F_0.Name = "_Led_F_0"
        Me._Led_F_0.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_0.TabIndex = 86
        '
        '_Led_F_1
        '
        Me._Led_F_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_1.Location = New System.Drawing.Point(610, 33)
        Me._Led_F_1.Name = "_Led_F_1"
        Me._Led_F_1.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_1.TabIndex = 86
        '
        '_Led_F_2
        '
        Me._Led_F_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_2.Location = New System.Drawing.Point(570, 33)
        Me._Led_F_2.Name = "_Led_F_2"
        Me._Led_F_2.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_2.TabIndex = 86
        '
        '_Led_F_3
        '
        Me._Led_F_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_3.Location = New System.Drawing.Point(530, 33)
        Me._Led_F_3.Name = "_Led_F_3"
        Me._Led_F_3.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_3.TabIndex = 86
        '
        '_Led_F_4
        '
        Me._Led_F_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_4.Location = New System.Drawing.Point(490, 33)
        Me._Led_F_4.Name = "_Led_F_4"
        Me._Led_F_4.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_4.TabIndex = 86
        '
        '_Led_F_5
        '
        Me._Led_F_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_5.Location = New System.Drawing.Point(450, 33)
        Me._Led_F_5.Name = "_Led_F_5"
        Me._Led_F_5.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_5.TabIndex = 86
        '
        '_Led_F_7
        '
        Me._Led_F_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_7.Location = New System.Drawing.Point(370, 33)
        Me._Led_F_7.Name = "_Led_F_7"
        Me._Led_F_7.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_7.TabIndex = 86
        '
        '_Led_F_6
        '
        Me._Led_F_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_6.Location = New System.Drawing.Point(410, 33)
        Me._Led_F_6.Name = "_Led_F_6"
        Me._Led_F_6.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_6.TabIndex = 86
        '
        '_Led_F_8
        '
        Me._Led_F_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_8.Location = New System.Drawing.Point(330, 33)
        Me._Led_F_8.Name = "_Led_F_8"
        Me._Led_F_8.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_8.TabIndex = 86
        '
        '_Led_F_9
        '
        Me._Led_F_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_9.Location = New System.Drawing.Point(290, 33)
        Me._Led_F_9.Name = "_Led_F_9"
        Me._Led_F_9.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_9.TabIndex = 86
        '
        '_Led_F_10
        '
        Me._Led_F_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_10.Location = New System.Drawing.Point(250, 33)
        Me._Led_F_10.Name = "_Led_F_10"
        Me._Led_F_10.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_10.TabIndex = 86
        '
        '_Led_F_11
        '
        Me._Led_F_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_11.Location = New System.Drawing.Point(210, 33)
        Me._Led_F_11.Name = "_Led_F_11"
        Me._Led_F_11.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_11.TabIndex = 86
        '
        '_Led_F_12
        '
        Me._Led_F_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_12.Location = New System.Drawing.Point(170, 33)
        Me._Led_F_12.Name = "_Led_F_12"
        Me._Led_F_12.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_12.TabIndex = 86
        '
        '_Led_F_13
        '
        Me._Led_F_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_13.Location = New System.Drawing.Point(130, 33)
        Me._Led_F_13.Name = "_Led_F_13"
        Me._Led_F_13.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_13.TabIndex = 86
        '
        '_Led_F_14
        '
        Me._Led_F_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_14.Location = New System.Drawing.Point(90, 33)
        Me._Led_F_14.Name = "_Led_F_14"
        Me._Led_F_14.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_14.TabIndex = 113
        '
        '_Led_F_15
        '
        Me._Led_F_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_15.Location = New System.Drawing.Point(50, 33)
        Me._Led_F_15.Name = "_Led_F_15"
        Me._Led_F_15.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_15.TabIndex = 85
        '
        '_Label4_0
        '
        Me._Label4_0.AutoSize = True
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.Location = New System.Drawing.Point(650, 52)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(20, 15)
        Me._Label4_0.TabIndex = 112
        Me._Label4_0.Text = "F0"
        '
        '_Label4_1
        '
        Me._Label4_1.AutoSize = True
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.Location = New System.Drawing.Point(611, 52)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(18, 15)
        Me._Label4_1.TabIndex = 111
        Me._Label4_1.Text = "F1"
        '
        '_Label4_2
        '
        Me._Label4_2.AutoSize = True
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.Location = New System.Drawing.Point(570, 52)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(20, 15)
        Me._Label4_2.TabIndex = 110
        Me._Label4_2.Text = "F2"
        '
        '_Label4_3
        '
        Me._Label4_3.AutoSize = True
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.Location = New System.Drawing.Point(530, 52)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(20, 15)
        Me._Label4_3.TabIndex = 109
        Me._Label4_3.Text = "F3"
        '
        '_Label4_4
        '
        Me._Label4_4.AutoSize = True
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_4.Location = New System.Drawing.Point(490, 52)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(20, 15)
        Me._Label4_4.TabIndex = 108
        Me._Label4_4.Text = "F4"
        '
        '_Label4_5
        '
        Me._Label4_5.AutoSize = True
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_5.Location = New System.Drawing.Point(451, 52)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(20, 15)
        Me._Label4_5.TabIndex = 107
        Me._Label4_5.Text = "F5"
        '
        '_Label4_6
        '
        Me._Label4_6.AutoSize = True
        Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_6.Location = New System.Drawing.Point(410, 52)
        Me._Label4_6.Name = "_Label4_6"
        Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_6.Size = New System.Drawing.Size(20, 15)
        Me._Label4_6.TabIndex = 106
        Me._Label4_6.Text = "F6"
        '
        '_Label4_7
        '
        Me._Label4_7.AutoSize = True
        Me._Label4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_7.Location = New System.Drawing.Point(371, 52)
        Me._Label4_7.Name = "_Label4_7"
        Me._Label4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_7.Size = New System.Drawing.Size(19, 15)
        Me._Label4_7.TabIndex = 105
        Me._Label4_7.Text = "F7"
        '
        '_Label4_8
        '
        Me._Label4_8.AutoSize = True
        Me._Label4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_8.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_8.Location = New System.Drawing.Point(329, 52)
        Me._Label4_8.Name = "_Label4_8"
        Me._Label4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_8.Size = New System.Drawing.Size(20, 15)
        Me._Label4_8.TabIndex = 104
        Me._Label4_8.Text = "F8"
        '
        '_Label4_9
        '
        Me._Label4_9.AutoSize = True
        Me._Label4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_9.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_9.Location = New System.Drawing.Point(289, 52)
        Me._Label4_9.Name = "_Label4_9"
        Me._Label4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_9.Size = New System.Drawing.Size(20, 15)
        Me._Label4_9.TabIndex = 103
        Me._Label4_9.Text = "F9"
        '
        '_Label4_10
        '
        Me._Label4_10.AutoSize = True
        Me._Label4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_10.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_10.Location = New System.Drawing.Point(246, 52)
        Me._Label4_10.Name = "_Label4_10"
        Me._Label4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_10.Size = New System.Drawing.Size(25, 15)
        Me._Label4_10.TabIndex = 102
        Me._Label4_10.Text = "F10"
        '
        '_Label4_11
        '
        Me._Label4_11.AutoSize = True
        Me._Label4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_11.Location = New System.Drawing.Point(206, 52)
        Me._Label4_11.Name = "_Label4_11"
        Me._Label4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_11.Size = New System.Drawing.Size(23, 15)
        Me._Label4_11.TabIndex = 101
        Me._Label4_11.Text = "F11"
        '
        '_Label4_12
        '
        Me._Label4_12.AutoSize = True
        Me._Label4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_12.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_12.Location = New System.Drawing.Point(167, 52)
        Me._Label4_12.Name = "_Label4_12"
        Me._Label4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_12.Size = New System.Drawing.Size(25, 15)
        Me._Label4_12.TabIndex = 100
        Me._Label4_12.Text = "F12"
        '
        '_Label4_13
        '
        Me._Label4_13.AutoSize = True
        Me._Label4_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_13.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_13.Location = New System.Drawing.Point(127, 52)
        Me._Label4_13.Name = "_Label4_13"
        Me._Label4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_13.Size = New System.Drawing.Size(25, 15)
        Me._Label4_13.TabIndex = 99
        Me._Label4_13.Text = "F13"
        '
        '_Label4_14
        '
        Me._Label4_14.AutoSize = True
        Me._Label4_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_14.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_14.Location = New System.Drawing.Point(86, 52)
        Me._Label4_14.Name = "_Label4_14"
        Me._Label4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_14.Size = New System.Drawing.Size(25, 15)
        Me._Label4_14.TabIndex = 98
        Me._Label4_14.Text = "F14"
        '
        '_Label4_15
        '
        Me._Label4_15.AutoSize = True
        Me._Label4_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_15.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_15.Location = New System.Drawing.Point(46, 52)
        Me._Label4_15.Name = "_Label4_15"
        Me._Label4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_15.Size = New System.Drawing.Size(25, 15)
        Me._Label4_15.TabIndex = 97
        Me._Label4_15.Text = "F15"
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(963, 37)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedApagado.TabIndex = 123
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedEncendido
        '
        Me.PatronLedEncendido.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PatronLedEncendido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedEncendido.Location = New System.Drawing.Point(963, 28)
        Me.PatronLedEncendido.Name = "PatronLedEncendido"
        Me.PatronLedEncendido.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedEncendido.TabIndex = 122
        Me.PatronLedEncendido.Visible = False
        '
        'T_Real_Telrolio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.PatronLedApagado)
        Me.Controls.Add(Me.PatronLedEncendido)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.RTCText)
        Me.Controls.Add(Me.FrameCMat)
        Me.Controls.Add(Me.FrameRMat)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "T_Real_Telrolio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.FrameRMat.ResumeLayout(False)
        Me.FrameCMat.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents _Digit_AUX_3 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AUX_2 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AUX_0 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AUX_1 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Name_0 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Name_1 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Name_2 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Name_3 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Unit_0 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Unit_1 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Unit_2 As System.Windows.Forms.Label
	Public WithEvents _Label_AUX_Unit_3 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AN_3 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AN_2 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AN_0 As System.Windows.Forms.Label
	Friend WithEvents _Digit_AN_1 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Name_0 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Name_1 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Name_2 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Name_3 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Unit_0 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Unit_1 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Unit_2 As System.Windows.Forms.Label
	Public WithEvents _Label_AN_Unit_3 As System.Windows.Forms.Label
    Friend WithEvents FrameRMat As System.Windows.Forms.GroupBox
	Friend WithEvents _Digit_RMAT_7 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_6 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_5 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_4 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_3 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_2 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_1 As System.Windows.Forms.Label
	Friend WithEvents _Digit_RMAT_0 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_0 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_1 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_2 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_3 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_4 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_5 As System.Windows.Forms.Label
	Public WithEvents _Label_RMAT_Name_6 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_7 As System.Windows.Forms.Label
    Public WithEvents FrameCMat As System.Windows.Forms.GroupBox
	Public WithEvents _Label_MAT_Name_0 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Name_1 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Name_2 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Name_3 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Unit_0 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Unit_1 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Unit_2 As System.Windows.Forms.Label
	Public WithEvents _Label_MAT_Unit_3 As System.Windows.Forms.Label
	Friend WithEvents _Digit_MAT_3 As System.Windows.Forms.Label
	Friend WithEvents _Digit_MAT_2 As System.Windows.Forms.Label
	Friend WithEvents _Digit_MAT_1 As System.Windows.Forms.Label
	Friend WithEvents _Digit_MAT_0 As System.Windows.Forms.Label
	Friend WithEvents RTCText As System.Windows.Forms.Label
	Friend WithEvents Titulo As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Friend WithEvents _Led_F_0 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_1 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_2 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_3 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_4 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_5 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_7 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_6 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_8 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_9 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_10 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_11 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_12 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_13 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_14 As System.Windows.Forms.Panel
	Friend WithEvents _Led_F_15 As System.Windows.Forms.Panel
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_2 As System.Windows.Forms.Label
	Public WithEvents _Label4_3 As System.Windows.Forms.Label
	Public WithEvents _Label4_4 As System.Windows.Forms.Label
	Public WithEvents _Label4_5 As System.Windows.Forms.Label
	Public WithEvents _Label4_6 As System.Windows.Forms.Label
	Public WithEvents _Label4_7 As System.Windows.Forms.Label
	Public WithEvents _Label4_8 As System.Windows.Forms.Label
	Public WithEvents _Label4_9 As System.Windows.Forms.Label
	Public WithEvents _Label4_10 As System.Windows.Forms.Label
	Public WithEvents _Label4_11 As System.Windows.Forms.Label
	Public WithEvents _Label4_12 As System.Windows.Forms.Label
	Public WithEvents _Label4_13 As System.Windows.Forms.Label
	Public WithEvents _Label4_14 As System.Windows.Forms.Label
	Public WithEvents _Label4_15 As System.Windows.Forms.Label
	Friend WithEvents _Led_D_0 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_1 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_2 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_3 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_4 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_5 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_7 As System.Windows.Forms.Panel
	Friend WithEvents _Led_D_6 As System.Windows.Forms.Panel
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Friend WithEvents PatronLedApagado As System.Windows.Forms.Panel
    Friend WithEvents PatronLedEncendido As System.Windows.Forms.Panel

End Class
End Namespace
