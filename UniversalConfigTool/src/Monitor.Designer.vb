Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Monitor
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Monitor))
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.LabelWrRes = New System.Windows.Forms.Label()
        Me.BtnWrite = New System.Windows.Forms.Button()
        Me.TextWrite = New System.Windows.Forms.TextBox()
        Me.LabelWriteInfo = New System.Windows.Forms.Label()
        Me.LabelReadInfo = New System.Windows.Forms.Label()
        Me.TextVar31 = New System.Windows.Forms.TextBox()
        Me.TextVar30 = New System.Windows.Forms.TextBox()
        Me.TextVar29 = New System.Windows.Forms.TextBox()
        Me.TextVar28 = New System.Windows.Forms.TextBox()
        Me.TextVar27 = New System.Windows.Forms.TextBox()
        Me.TextVar26 = New System.Windows.Forms.TextBox()
        Me.TextVar25 = New System.Windows.Forms.TextBox()
        Me.TextVar24 = New System.Windows.Forms.TextBox()
        Me.TextVar23 = New System.Windows.Forms.TextBox()
        Me.TextVar22 = New System.Windows.Forms.TextBox()
        Me.TextVar21 = New System.Windows.Forms.TextBox()
        Me.TextVar20 = New System.Windows.Forms.TextBox()
        Me.TextVar19 = New System.Windows.Forms.TextBox()
        Me.TextVar18 = New System.Windows.Forms.TextBox()
        Me.TextVar17 = New System.Windows.Forms.TextBox()
        Me.TextVar16 = New System.Windows.Forms.TextBox()
        Me.TextVar15 = New System.Windows.Forms.TextBox()
        Me.TextVar14 = New System.Windows.Forms.TextBox()
        Me.TextVar13 = New System.Windows.Forms.TextBox()
        Me.TextVar12 = New System.Windows.Forms.TextBox()
        Me.TextVar11 = New System.Windows.Forms.TextBox()
        Me.TextVar10 = New System.Windows.Forms.TextBox()
        Me.TextVar9 = New System.Windows.Forms.TextBox()
        Me.TextVar8 = New System.Windows.Forms.TextBox()
        Me.TextVar7 = New System.Windows.Forms.TextBox()
        Me.TextVar6 = New System.Windows.Forms.TextBox()
        Me.TextVar5 = New System.Windows.Forms.TextBox()
        Me.TextVar4 = New System.Windows.Forms.TextBox()
        Me.TextVar3 = New System.Windows.Forms.TextBox()
        Me.TextVar2 = New System.Windows.Forms.TextBox()
        Me.TextVar1 = New System.Windows.Forms.TextBox()
        Me.TextVar0 = New System.Windows.Forms.TextBox()
        Me._DataModulo_31 = New System.Windows.Forms.Label()
        Me._DataModulo_30 = New System.Windows.Forms.Label()
        Me._DataModulo_29 = New System.Windows.Forms.Label()
        Me._DataModulo_28 = New System.Windows.Forms.Label()
        Me._DataModulo_27 = New System.Windows.Forms.Label()
        Me._DataModulo_26 = New System.Windows.Forms.Label()
        Me._DataModulo_25 = New System.Windows.Forms.Label()
        Me._DataModulo_24 = New System.Windows.Forms.Label()
        Me._DataModulo_23 = New System.Windows.Forms.Label()
        Me._DataModulo_22 = New System.Windows.Forms.Label()
        Me._DataModulo_21 = New System.Windows.Forms.Label()
        Me._DataModulo_20 = New System.Windows.Forms.Label()
        Me._DataModulo_19 = New System.Windows.Forms.Label()
        Me._DataModulo_18 = New System.Windows.Forms.Label()
        Me._DataModulo_17 = New System.Windows.Forms.Label()
        Me._DataModulo_16 = New System.Windows.Forms.Label()
        Me._DataModulo_15 = New System.Windows.Forms.Label()
        Me._DataModulo_14 = New System.Windows.Forms.Label()
        Me._DataModulo_13 = New System.Windows.Forms.Label()
        Me._DataModulo_12 = New System.Windows.Forms.Label()
        Me._DataModulo_11 = New System.Windows.Forms.Label()
        Me._DataModulo_10 = New System.Windows.Forms.Label()
        Me._DataModulo_9 = New System.Windows.Forms.Label()
        Me._DataModulo_8 = New System.Windows.Forms.Label()
        Me._DataModulo_7 = New System.Windows.Forms.Label()
        Me._DataModulo_6 = New System.Windows.Forms.Label()
        Me._DataModulo_5 = New System.Windows.Forms.Label()
        Me._DataModulo_4 = New System.Windows.Forms.Label()
        Me._DataModulo_3 = New System.Windows.Forms.Label()
        Me._DataModulo_2 = New System.Windows.Forms.Label()
        Me._DataModulo_1 = New System.Windows.Forms.Label()
        Me._DataModulo_0 = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelVar = New System.Windows.Forms.Label()
        Me.LabelValue = New System.Windows.Forms.Label()
        Me.FrameStatus = New System.Windows.Forms.GroupBox()
        Me.LedStop = New System.Windows.Forms.Panel()
        Me.LabelStop = New System.Windows.Forms.Label()
        Me.LedRun = New System.Windows.Forms.Panel()
        Me.LabelRun = New System.Windows.Forms.Label()
        Me.PatronLedNaranja = New System.Windows.Forms.Panel()
        Me.PatronLedApagado = New System.Windows.Forms.Panel()
        Me.PatronLedVerde = New System.Windows.Forms.Panel()
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.FrameStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.PatronLedNaranja)
        Me.PanelContenedorFormulario.Controls.Add(Me.PatronLedApagado)
        Me.PanelContenedorFormulario.Controls.Add(Me.PatronLedVerde)
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameStatus)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelValue)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelVar)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelWrRes)
        Me.PanelContenedorFormulario.Controls.Add(Me.BtnWrite)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextWrite)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelWriteInfo)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelReadInfo)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar31)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar30)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar29)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar28)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar27)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar26)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar25)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar24)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar23)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar22)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar21)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar20)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar19)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar18)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar17)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar16)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar15)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar14)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar13)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar12)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar11)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar10)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar9)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar8)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar7)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar6)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar5)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar4)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar3)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar2)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar1)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextVar0)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_31)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_30)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_29)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_28)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_27)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_26)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_25)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_24)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_23)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_22)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_21)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_20)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_19)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_18)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_17)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_16)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_15)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_14)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_13)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_12)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_11)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_10)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_9)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_8)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_7)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_6)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_5)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_4)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_3)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_2)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_1)
        Me.PanelContenedorFormulario.Controls.Add(Me._DataModulo_0)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.ForeColor = System.Drawing.Color.White
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(372, 640)
        Me.PanelContenedorFormulario.TabIndex = 13
        '
        'LabelWrRes
        '
        Me.LabelWrRes.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWrRes.ForeColor = System.Drawing.Color.White
        Me.LabelWrRes.Location = New System.Drawing.Point(191, 384)
        Me.LabelWrRes.Name = "LabelWrRes"
        Me.LabelWrRes.Size = New System.Drawing.Size(168, 32)
        Me.LabelWrRes.TabIndex = 1196
        '
        'BtnWrite
        '
        Me.BtnWrite.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BtnWrite.BackgroundImage = CType(resources.GetObject("BtnWrite.BackgroundImage"), System.Drawing.Image)
        Me.BtnWrite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWrite.FlatAppearance.BorderSize = 0
        Me.BtnWrite.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnWrite.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnWrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWrite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWrite.Location = New System.Drawing.Point(194, 346)
        Me.BtnWrite.Name = "BtnWrite"
        Me.BtnWrite.Size = New System.Drawing.Size(165, 29)
        Me.BtnWrite.TabIndex = 1195
        Me.BtnWrite.Text = "Escribir"
        Me.BtnWrite.UseVisualStyleBackColor = False
        '
        'TextWrite
        '
        Me.TextWrite.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextWrite.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWrite.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextWrite.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWrite.ForeColor = System.Drawing.Color.White
        Me.TextWrite.Location = New System.Drawing.Point(194, 322)
        Me.TextWrite.MaxLength = 32
        Me.TextWrite.Name = "TextWrite"
        Me.TextWrite.Size = New System.Drawing.Size(165, 15)
        Me.TextWrite.TabIndex = 1194
        Me.TextWrite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelWriteInfo
        '
        Me.LabelWriteInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWriteInfo.ForeColor = System.Drawing.Color.White
        Me.LabelWriteInfo.Location = New System.Drawing.Point(191, 266)
        Me.LabelWriteInfo.Name = "LabelWriteInfo"
        Me.LabelWriteInfo.Size = New System.Drawing.Size(168, 70)
        Me.LabelWriteInfo.TabIndex = 1193
        Me.LabelWriteInfo.Text = "Para modificar el valor de una variable de MicroPLC-II escriba debajo una express" & _
    "ion valida. Ejemplo: M0=1"
        '
        'LabelReadInfo
        '
        Me.LabelReadInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReadInfo.ForeColor = System.Drawing.Color.White
        Me.LabelReadInfo.Location = New System.Drawing.Point(11, 38)
        Me.LabelReadInfo.Name = "LabelReadInfo"
        Me.LabelReadInfo.Size = New System.Drawing.Size(348, 33)
        Me.LabelReadInfo.TabIndex = 1192
        Me.LabelReadInfo.Text = "Monitor de variables de MicroPLC-II. Introduzca en el cuadro de la izquierda el n" & _
    "ombre de la variable que desea inspeccionar"
        '
        'TextVar31
        '
        Me.TextVar31.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar31.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar31.ForeColor = System.Drawing.Color.White
        Me.TextVar31.Location = New System.Drawing.Point(10, 609)
        Me.TextVar31.MaxLength = 32
        Me.TextVar31.Name = "TextVar31"
        Me.TextVar31.Size = New System.Drawing.Size(100, 15)
        Me.TextVar31.TabIndex = 1191
        Me.TextVar31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar30
        '
        Me.TextVar30.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar30.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar30.ForeColor = System.Drawing.Color.White
        Me.TextVar30.Location = New System.Drawing.Point(10, 593)
        Me.TextVar30.MaxLength = 32
        Me.TextVar30.Name = "TextVar30"
        Me.TextVar30.Size = New System.Drawing.Size(100, 15)
        Me.TextVar30.TabIndex = 1190
        Me.TextVar30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar29
        '
        Me.TextVar29.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar29.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar29.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar29.ForeColor = System.Drawing.Color.White
        Me.TextVar29.Location = New System.Drawing.Point(10, 577)
        Me.TextVar29.MaxLength = 32
        Me.TextVar29.Name = "TextVar29"
        Me.TextVar29.Size = New System.Drawing.Size(100, 15)
        Me.TextVar29.TabIndex = 1189
        Me.TextVar29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar28
        '
        Me.TextVar28.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar28.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar28.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar28.ForeColor = System.Drawing.Color.White
        Me.TextVar28.Location = New System.Drawing.Point(10, 561)
        Me.TextVar28.MaxLength = 32
        Me.TextVar28.Name = "TextVar28"
        Me.TextVar28.Size = New System.Drawing.Size(100, 15)
        Me.TextVar28.TabIndex = 1188
        Me.TextVar28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar27
        '
        Me.TextVar27.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar27.ForeColor = System.Drawing.Color.White
        Me.TextVar27.Location = New System.Drawing.Point(10, 545)
        Me.TextVar27.MaxLength = 32
        Me.TextVar27.Name = "TextVar27"
        Me.TextVar27.Size = New System.Drawing.Size(100, 15)
        Me.TextVar27.TabIndex = 1187
        Me.TextVar27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar26
        '
        Me.TextVar26.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar26.ForeColor = System.Drawing.Color.White
        Me.TextVar26.Location = New System.Drawing.Point(10, 529)
        Me.TextVar26.MaxLength = 32
        Me.TextVar26.Name = "TextVar26"
        Me.TextVar26.Size = New System.Drawing.Size(100, 15)
        Me.TextVar26.TabIndex = 1186
        Me.TextVar26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar25
        '
        Me.TextVar25.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar25.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar25.ForeColor = System.Drawing.Color.White
        Me.TextVar25.Location = New System.Drawing.Point(10, 513)
        Me.TextVar25.MaxLength = 32
        Me.TextVar25.Name = "TextVar25"
        Me.TextVar25.Size = New System.Drawing.Size(100, 15)
        Me.TextVar25.TabIndex = 1185
        Me.TextVar25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar24
        '
        Me.TextVar24.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar24.ForeColor = System.Drawing.Color.White
        Me.TextVar24.Location = New System.Drawing.Point(10, 497)
        Me.TextVar24.MaxLength = 32
        Me.TextVar24.Name = "TextVar24"
        Me.TextVar24.Size = New System.Drawing.Size(100, 15)
        Me.TextVar24.TabIndex = 1184
        Me.TextVar24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar23
        '
        Me.TextVar23.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar23.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar23.ForeColor = System.Drawing.Color.White
        Me.TextVar23.Location = New System.Drawing.Point(10, 481)
        Me.TextVar23.MaxLength = 32
        Me.TextVar23.Name = "TextVar23"
        Me.TextVar23.Size = New System.Drawing.Size(100, 15)
        Me.TextVar23.TabIndex = 1183
        Me.TextVar23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar22
        '
        Me.TextVar22.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar22.ForeColor = System.Drawing.Color.White
        Me.TextVar22.Location = New System.Drawing.Point(10, 465)
        Me.TextVar22.MaxLength = 32
        Me.TextVar22.Name = "TextVar22"
        Me.TextVar22.Size = New System.Drawing.Size(100, 15)
        Me.TextVar22.TabIndex = 1182
        Me.TextVar22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar21
        '
        Me.TextVar21.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar21.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar21.ForeColor = System.Drawing.Color.White
        Me.TextVar21.Location = New System.Drawing.Point(10, 449)
        Me.TextVar21.MaxLength = 32
        Me.TextVar21.Name = "TextVar21"
        Me.TextVar21.Size = New System.Drawing.Size(100, 15)
        Me.TextVar21.TabIndex = 1181
        Me.TextVar21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar20
        '
        Me.TextVar20.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar20.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar20.ForeColor = System.Drawing.Color.White
        Me.TextVar20.Location = New System.Drawing.Point(10, 433)
        Me.TextVar20.MaxLength = 32
        Me.TextVar20.Name = "TextVar20"
        Me.TextVar20.Size = New System.Drawing.Size(100, 15)
        Me.TextVar20.TabIndex = 1180
        Me.TextVar20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar19
        '
        Me.TextVar19.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar19.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar19.ForeColor = System.Drawing.Color.White
        Me.TextVar19.Location = New System.Drawing.Point(10, 417)
        Me.TextVar19.MaxLength = 32
        Me.TextVar19.Name = "TextVar19"
        Me.TextVar19.Size = New System.Drawing.Size(100, 15)
        Me.TextVar19.TabIndex = 1179
        Me.TextVar19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar18
        '
        Me.TextVar18.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar18.ForeColor = System.Drawing.Color.White
        Me.TextVar18.Location = New System.Drawing.Point(10, 401)
        Me.TextVar18.MaxLength = 32
        Me.TextVar18.Name = "TextVar18"
        Me.TextVar18.Size = New System.Drawing.Size(100, 15)
        Me.TextVar18.TabIndex = 1178
        Me.TextVar18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar17
        '
        Me.TextVar17.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar17.ForeColor = System.Drawing.Color.White
        Me.TextVar17.Location = New System.Drawing.Point(10, 385)
        Me.TextVar17.MaxLength = 32
        Me.TextVar17.Name = "TextVar17"
        Me.TextVar17.Size = New System.Drawing.Size(100, 15)
        Me.TextVar17.TabIndex = 1177
        Me.TextVar17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar16
        '
        Me.TextVar16.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar16.ForeColor = System.Drawing.Color.White
        Me.TextVar16.Location = New System.Drawing.Point(10, 369)
        Me.TextVar16.MaxLength = 32
        Me.TextVar16.Name = "TextVar16"
        Me.TextVar16.Size = New System.Drawing.Size(100, 15)
        Me.TextVar16.TabIndex = 1176
        Me.TextVar16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar15
        '
        Me.TextVar15.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar15.ForeColor = System.Drawing.Color.White
        Me.TextVar15.Location = New System.Drawing.Point(10, 353)
        Me.TextVar15.MaxLength = 32
        Me.TextVar15.Name = "TextVar15"
        Me.TextVar15.Size = New System.Drawing.Size(100, 15)
        Me.TextVar15.TabIndex = 1175
        Me.TextVar15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar14
        '
        Me.TextVar14.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar14.ForeColor = System.Drawing.Color.White
        Me.TextVar14.Location = New System.Drawing.Point(10, 337)
        Me.TextVar14.MaxLength = 32
        Me.TextVar14.Name = "TextVar14"
        Me.TextVar14.Size = New System.Drawing.Size(100, 15)
        Me.TextVar14.TabIndex = 1174
        Me.TextVar14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar13
        '
        Me.TextVar13.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar13.ForeColor = System.Drawing.Color.White
        Me.TextVar13.Location = New System.Drawing.Point(10, 321)
        Me.TextVar13.MaxLength = 32
        Me.TextVar13.Name = "TextVar13"
        Me.TextVar13.Size = New System.Drawing.Size(100, 15)
        Me.TextVar13.TabIndex = 1173
        Me.TextVar13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar12
        '
        Me.TextVar12.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar12.ForeColor = System.Drawing.Color.White
        Me.TextVar12.Location = New System.Drawing.Point(10, 305)
        Me.TextVar12.MaxLength = 32
        Me.TextVar12.Name = "TextVar12"
        Me.TextVar12.Size = New System.Drawing.Size(100, 15)
        Me.TextVar12.TabIndex = 1172
        Me.TextVar12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar11
        '
        Me.TextVar11.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar11.ForeColor = System.Drawing.Color.White
        Me.TextVar11.Location = New System.Drawing.Point(10, 289)
        Me.TextVar11.MaxLength = 32
        Me.TextVar11.Name = "TextVar11"
        Me.TextVar11.Size = New System.Drawing.Size(100, 15)
        Me.TextVar11.TabIndex = 1171
        Me.TextVar11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar10
        '
        Me.TextVar10.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar10.ForeColor = System.Drawing.Color.White
        Me.TextVar10.Location = New System.Drawing.Point(10, 273)
        Me.TextVar10.MaxLength = 32
        Me.TextVar10.Name = "TextVar10"
        Me.TextVar10.Size = New System.Drawing.Size(100, 15)
        Me.TextVar10.TabIndex = 1170
        Me.TextVar10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar9
        '
        Me.TextVar9.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar9.ForeColor = System.Drawing.Color.White
        Me.TextVar9.Location = New System.Drawing.Point(10, 257)
        Me.TextVar9.MaxLength = 32
        Me.TextVar9.Name = "TextVar9"
        Me.TextVar9.Size = New System.Drawing.Size(100, 15)
        Me.TextVar9.TabIndex = 1169
        Me.TextVar9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar8
        '
        Me.TextVar8.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar8.ForeColor = System.Drawing.Color.White
        Me.TextVar8.Location = New System.Drawing.Point(10, 241)
        Me.TextVar8.MaxLength = 32
        Me.TextVar8.Name = "TextVar8"
        Me.TextVar8.Size = New System.Drawing.Size(100, 15)
        Me.TextVar8.TabIndex = 1168
        Me.TextVar8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar7
        '
        Me.TextVar7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar7.ForeColor = System.Drawing.Color.White
        Me.TextVar7.Location = New System.Drawing.Point(10, 225)
        Me.TextVar7.MaxLength = 32
        Me.TextVar7.Name = "TextVar7"
        Me.TextVar7.Size = New System.Drawing.Size(100, 15)
        Me.TextVar7.TabIndex = 1167
        Me.TextVar7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar6
        '
        Me.TextVar6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar6.ForeColor = System.Drawing.Color.White
        Me.TextVar6.Location = New System.Drawing.Point(10, 209)
        Me.TextVar6.MaxLength = 32
        Me.TextVar6.Name = "TextVar6"
        Me.TextVar6.Size = New System.Drawing.Size(100, 15)
        Me.TextVar6.TabIndex = 1166
        Me.TextVar6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar5
        '
        Me.TextVar5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar5.ForeColor = System.Drawing.Color.White
        Me.TextVar5.Location = New System.Drawing.Point(10, 193)
        Me.TextVar5.MaxLength = 32
        Me.TextVar5.Name = "TextVar5"
        Me.TextVar5.Size = New System.Drawing.Size(100, 15)
        Me.TextVar5.TabIndex = 1165
        Me.TextVar5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar4
        '
        Me.TextVar4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar4.ForeColor = System.Drawing.Color.White
        Me.TextVar4.Location = New System.Drawing.Point(10, 177)
        Me.TextVar4.MaxLength = 32
        Me.TextVar4.Name = "TextVar4"
        Me.TextVar4.Size = New System.Drawing.Size(100, 15)
        Me.TextVar4.TabIndex = 1164
        Me.TextVar4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar3
        '
        Me.TextVar3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar3.ForeColor = System.Drawing.Color.White
        Me.TextVar3.Location = New System.Drawing.Point(10, 161)
        Me.TextVar3.MaxLength = 32
        Me.TextVar3.Name = "TextVar3"
        Me.TextVar3.Size = New System.Drawing.Size(100, 15)
        Me.TextVar3.TabIndex = 1163
        Me.TextVar3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar2
        '
        Me.TextVar2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar2.ForeColor = System.Drawing.Color.White
        Me.TextVar2.Location = New System.Drawing.Point(10, 145)
        Me.TextVar2.MaxLength = 32
        Me.TextVar2.Name = "TextVar2"
        Me.TextVar2.Size = New System.Drawing.Size(100, 15)
        Me.TextVar2.TabIndex = 1162
        Me.TextVar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar1
        '
        Me.TextVar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar1.ForeColor = System.Drawing.Color.White
        Me.TextVar1.Location = New System.Drawing.Point(10, 129)
        Me.TextVar1.MaxLength = 32
        Me.TextVar1.Name = "TextVar1"
        Me.TextVar1.Size = New System.Drawing.Size(100, 15)
        Me.TextVar1.TabIndex = 1161
        Me.TextVar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextVar0
        '
        Me.TextVar0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextVar0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVar0.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextVar0.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVar0.ForeColor = System.Drawing.Color.White
        Me.TextVar0.Location = New System.Drawing.Point(10, 113)
        Me.TextVar0.MaxLength = 32
        Me.TextVar0.Name = "TextVar0"
        Me.TextVar0.Size = New System.Drawing.Size(100, 15)
        Me.TextVar0.TabIndex = 1160
        Me.TextVar0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_DataModulo_31
        '
        Me._DataModulo_31.BackColor = System.Drawing.Color.Black
        Me._DataModulo_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_31.Location = New System.Drawing.Point(115, 608)
        Me._DataModulo_31.Name = "_DataModulo_31"
        Me._DataModulo_31.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_31.TabIndex = 1159
        Me._DataModulo_31.Text = "0.0"
        Me._DataModulo_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_30
        '
        Me._DataModulo_30.BackColor = System.Drawing.Color.Black
        Me._DataModulo_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_30.Location = New System.Drawing.Point(115, 592)
        Me._DataModulo_30.Name = "_DataModulo_30"
        Me._DataModulo_30.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_30.TabIndex = 1158
        Me._DataModulo_30.Text = "0.0"
        Me._DataModulo_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_29
        '
        Me._DataModulo_29.BackColor = System.Drawing.Color.Black
        Me._DataModulo_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_29.Location = New System.Drawing.Point(115, 576)
        Me._DataModulo_29.Name = "_DataModulo_29"
        Me._DataModulo_29.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_29.TabIndex = 1157
        Me._DataModulo_29.Text = "0.0"
        Me._DataModulo_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_28
        '
        Me._DataModulo_28.BackColor = System.Drawing.Color.Black
        Me._DataModulo_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_28.Location = New System.Drawing.Point(115, 560)
        Me._DataModulo_28.Name = "_DataModulo_28"
        Me._DataModulo_28.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_28.TabIndex = 1156
        Me._DataModulo_28.Text = "0.0"
        Me._DataModulo_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_27
        '
        Me._DataModulo_27.BackColor = System.Drawing.Color.Black
        Me._DataModulo_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_27.Location = New System.Drawing.Point(115, 544)
        Me._DataModulo_27.Name = "_DataModulo_27"
        Me._DataModulo_27.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_27.TabIndex = 1155
        Me._DataModulo_27.Text = "0.0"
        Me._DataModulo_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_26
        '
        Me._DataModulo_26.BackColor = System.Drawing.Color.Black
        Me._DataModulo_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_26.Location = New System.Drawing.Point(115, 528)
        Me._DataModulo_26.Name = "_DataModulo_26"
        Me._DataModulo_26.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_26.TabIndex = 1154
        Me._DataModulo_26.Text = "0.0"
        Me._DataModulo_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_25
        '
        Me._DataModulo_25.BackColor = System.Drawing.Color.Black
        Me._DataModulo_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_25.Location = New System.Drawing.Point(115, 512)
        Me._DataModulo_25.Name = "_DataModulo_25"
        Me._DataModulo_25.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_25.TabIndex = 1153
        Me._DataModulo_25.Text = "0.0"
        Me._DataModulo_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_24
        '
        Me._DataModulo_24.BackColor = System.Drawing.Color.Black
        Me._DataModulo_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_24.Location = New System.Drawing.Point(115, 496)
        Me._DataModulo_24.Name = "_DataModulo_24"
        Me._DataModulo_24.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_24.TabIndex = 1152
        Me._DataModulo_24.Text = "0.0"
        Me._DataModulo_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_23
        '
        Me._DataModulo_23.BackColor = System.Drawing.Color.Black
        Me._DataModulo_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_23.Location = New System.Drawing.Point(115, 480)
        Me._DataModulo_23.Name = "_DataModulo_23"
        Me._DataModulo_23.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_23.TabIndex = 1151
        Me._DataModulo_23.Text = "0.0"
        Me._DataModulo_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_22
        '
        Me._DataModulo_22.BackColor = System.Drawing.Color.Black
        Me._DataModulo_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_22.Location = New System.Drawing.Point(115, 464)
        Me._DataModulo_22.Name = "_DataModulo_22"
        Me._DataModulo_22.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_22.TabIndex = 1150
        Me._DataModulo_22.Text = "0.0"
        Me._DataModulo_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_21
        '
        Me._DataModulo_21.BackColor = System.Drawing.Color.Black
        Me._DataModulo_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_21.Location = New System.Drawing.Point(115, 448)
        Me._DataModulo_21.Name = "_DataModulo_21"
        Me._DataModulo_21.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_21.TabIndex = 1149
        Me._DataModulo_21.Text = "0.0"
        Me._DataModulo_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_20
        '
        Me._DataModulo_20.BackColor = System.Drawing.Color.Black
        Me._DataModulo_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_20.Location = New System.Drawing.Point(115, 432)
        Me._DataModulo_20.Name = "_DataModulo_20"
        Me._DataModulo_20.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_20.TabIndex = 1148
        Me._DataModulo_20.Text = "0.0"
        Me._DataModulo_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_19
        '
        Me._DataModulo_19.BackColor = System.Drawing.Color.Black
        Me._DataModulo_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_19.Location = New System.Drawing.Point(115, 416)
        Me._DataModulo_19.Name = "_DataModulo_19"
        Me._DataModulo_19.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_19.TabIndex = 1147
        Me._DataModulo_19.Text = "0.0"
        Me._DataModulo_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_18
        '
        Me._DataModulo_18.BackColor = System.Drawing.Color.Black
        Me._DataModulo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_18.Location = New System.Drawing.Point(115, 400)
        Me._DataModulo_18.Name = "_DataModulo_18"
        Me._DataModulo_18.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_18.TabIndex = 1146
        Me._DataModulo_18.Text = "0.0"
        Me._DataModulo_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_17
        '
        Me._DataModulo_17.BackColor = System.Drawing.Color.Black
        Me._DataModulo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_17.Location = New System.Drawing.Point(115, 384)
        Me._DataModulo_17.Name = "_DataModulo_17"
        Me._DataModulo_17.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_17.TabIndex = 1145
        Me._DataModulo_17.Text = "0.0"
        Me._DataModulo_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_16
        '
        Me._DataModulo_16.BackColor = System.Drawing.Color.Black
        Me._DataModulo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_16.Location = New System.Drawing.Point(115, 368)
        Me._DataModulo_16.Name = "_DataModulo_16"
        Me._DataModulo_16.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_16.TabIndex = 1144
        Me._DataModulo_16.Text = "0.0"
        Me._DataModulo_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_15
        '
        Me._DataModulo_15.BackColor = System.Drawing.Color.Black
        Me._DataModulo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_15.Location = New System.Drawing.Point(115, 352)
        Me._DataModulo_15.Name = "_DataModulo_15"
        Me._DataModulo_15.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_15.TabIndex = 1127
        Me._DataModulo_15.Text = "0.0"
        Me._DataModulo_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_14
        '
        Me._DataModulo_14.BackColor = System.Drawing.Color.Black
        Me._DataModulo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_14.Location = New System.Drawing.Point(115, 336)
        Me._DataModulo_14.Name = "_DataModulo_14"
        Me._DataModulo_14.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_14.TabIndex = 1125
        Me._DataModulo_14.Text = "0.0"
        Me._DataModulo_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_13
        '
        Me._DataModulo_13.BackColor = System.Drawing.Color.Black
        Me._DataModulo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_13.Location = New System.Drawing.Point(115, 320)
        Me._DataModulo_13.Name = "_DataModulo_13"
        Me._DataModulo_13.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_13.TabIndex = 1124
        Me._DataModulo_13.Text = "0.0"
        Me._DataModulo_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_12
        '
        Me._DataModulo_12.BackColor = System.Drawing.Color.Black
        Me._DataModulo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_12.Location = New System.Drawing.Point(115, 304)
        Me._DataModulo_12.Name = "_DataModulo_12"
        Me._DataModulo_12.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_12.TabIndex = 1123
        Me._DataModulo_12.Text = "0.0"
        Me._DataModulo_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_11
        '
        Me._DataModulo_11.BackColor = System.Drawing.Color.Black
        Me._DataModulo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_11.Location = New System.Drawing.Point(115, 288)
        Me._DataModulo_11.Name = "_DataModulo_11"
        Me._DataModulo_11.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_11.TabIndex = 1122
        Me._DataModulo_11.Text = "0.0"
        Me._DataModulo_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_10
        '
        Me._DataModulo_10.BackColor = System.Drawing.Color.Black
        Me._DataModulo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_10.Location = New System.Drawing.Point(115, 272)
        Me._DataModulo_10.Name = "_DataModulo_10"
        Me._DataModulo_10.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_10.TabIndex = 1121
        Me._DataModulo_10.Text = "0.0"
        Me._DataModulo_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_9
        '
        Me._DataModulo_9.BackColor = System.Drawing.Color.Black
        Me._DataModulo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_9.Location = New System.Drawing.Point(115, 256)
        Me._DataModulo_9.Name = "_DataModulo_9"
        Me._DataModulo_9.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_9.TabIndex = 1120
        Me._DataModulo_9.Text = "0.0"
        Me._DataModulo_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_8
        '
        Me._DataModulo_8.BackColor = System.Drawing.Color.Black
        Me._DataModulo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_8.Location = New System.Drawing.Point(115, 240)
        Me._DataModulo_8.Name = "_DataModulo_8"
        Me._DataModulo_8.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_8.TabIndex = 1119
        Me._DataModulo_8.Text = "0.0"
        Me._DataModulo_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_7
        '
        Me._DataModulo_7.BackColor = System.Drawing.Color.Black
        Me._DataModulo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_7.Location = New System.Drawing.Point(115, 224)
        Me._DataModulo_7.Name = "_DataModulo_7"
        Me._DataModulo_7.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_7.TabIndex = 1118
        Me._DataModulo_7.Text = "0.0"
        Me._DataModulo_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_6
        '
        Me._DataModulo_6.BackColor = System.Drawing.Color.Black
        Me._DataModulo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_6.Location = New System.Drawing.Point(115, 208)
        Me._DataModulo_6.Name = "_DataModulo_6"
        Me._DataModulo_6.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_6.TabIndex = 1117
        Me._DataModulo_6.Text = "0.0"
        Me._DataModulo_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_5
        '
        Me._DataModulo_5.BackColor = System.Drawing.Color.Black
        Me._DataModulo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_5.Location = New System.Drawing.Point(115, 192)
        Me._DataModulo_5.Name = "_DataModulo_5"
        Me._DataModulo_5.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_5.TabIndex = 1116
        Me._DataModulo_5.Text = "0.0"
        Me._DataModulo_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_4
        '
        Me._DataModulo_4.BackColor = System.Drawing.Color.Black
        Me._DataModulo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_4.Location = New System.Drawing.Point(115, 176)
        Me._DataModulo_4.Name = "_DataModulo_4"
        Me._DataModulo_4.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_4.TabIndex = 1115
        Me._DataModulo_4.Text = "0.0"
        Me._DataModulo_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_3
        '
        Me._DataModulo_3.BackColor = System.Drawing.Color.Black
        Me._DataModulo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_3.Location = New System.Drawing.Point(115, 160)
        Me._DataModulo_3.Name = "_DataModulo_3"
        Me._DataModulo_3.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_3.TabIndex = 1114
        Me._DataModulo_3.Text = "0.0"
        Me._DataModulo_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_2
        '
        Me._DataModulo_2.BackColor = System.Drawing.Color.Black
        Me._DataModulo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_2.Location = New System.Drawing.Point(115, 144)
        Me._DataModulo_2.Name = "_DataModulo_2"
        Me._DataModulo_2.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_2.TabIndex = 1113
        Me._DataModulo_2.Text = "0.0"
        Me._DataModulo_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_1
        '
        Me._DataModulo_1.BackColor = System.Drawing.Color.Black
        Me._DataModulo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_1.Location = New System.Drawing.Point(115, 128)
        Me._DataModulo_1.Name = "_DataModulo_1"
        Me._DataModulo_1.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_1.TabIndex = 1112
        Me._DataModulo_1.Text = "0.0"
        Me._DataModulo_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_0
        '
        Me._DataModulo_0.BackColor = System.Drawing.Color.Black
        Me._DataModulo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_0.Location = New System.Drawing.Point(115, 112)
        Me._DataModulo_0.Name = "_DataModulo_0"
        Me._DataModulo_0.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_0.TabIndex = 1111
        Me._DataModulo_0.Text = "0.0"
        Me._DataModulo_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BarraTituloVentana
        '
        Me.BarraTituloVentana.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BarraTituloVentana.BackgroundImage = CType(resources.GetObject("BarraTituloVentana.BackgroundImage"), System.Drawing.Image)
        Me.BarraTituloVentana.Controls.Add(Me.TituloVentana)
        Me.BarraTituloVentana.Controls.Add(Me.BtnCerrar)
        Me.BarraTituloVentana.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarraTituloVentana.Location = New System.Drawing.Point(0, 0)
        Me.BarraTituloVentana.Name = "BarraTituloVentana"
        Me.BarraTituloVentana.Size = New System.Drawing.Size(370, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(70, 3)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(232, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Monitor MicroPLC-II"
        Me.TituloVentana.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtnCerrar
        '
        Me.BtnCerrar.BackColor = System.Drawing.Color.Transparent
        Me.BtnCerrar.FlatAppearance.BorderSize = 0
        Me.BtnCerrar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnCerrar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnCerrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCerrar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCerrar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnCerrar.Image = CType(resources.GetObject("BtnCerrar.Image"), System.Drawing.Image)
        Me.BtnCerrar.Location = New System.Drawing.Point(345, 1)
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(24, 24)
        Me.BtnCerrar.TabIndex = 28
        Me.BtnCerrar.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'LabelVar
        '
        Me.LabelVar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVar.ForeColor = System.Drawing.Color.White
        Me.LabelVar.Location = New System.Drawing.Point(11, 95)
        Me.LabelVar.Name = "LabelVar"
        Me.LabelVar.Size = New System.Drawing.Size(99, 15)
        Me.LabelVar.TabIndex = 1197
        Me.LabelVar.Text = "Variable"
        Me.LabelVar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelValue
        '
        Me.LabelValue.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValue.ForeColor = System.Drawing.Color.White
        Me.LabelValue.Location = New System.Drawing.Point(116, 95)
        Me.LabelValue.Name = "LabelValue"
        Me.LabelValue.Size = New System.Drawing.Size(69, 15)
        Me.LabelValue.TabIndex = 1198
        Me.LabelValue.Text = "Valor"
        Me.LabelValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrameStatus
        '
        Me.FrameStatus.BackColor = System.Drawing.Color.Transparent
        Me.FrameStatus.Controls.Add(Me.LedStop)
        Me.FrameStatus.Controls.Add(Me.LabelStop)
        Me.FrameStatus.Controls.Add(Me.LedRun)
        Me.FrameStatus.Controls.Add(Me.LabelRun)
        Me.FrameStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameStatus.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameStatus.ForeColor = System.Drawing.Color.White
        Me.FrameStatus.Location = New System.Drawing.Point(194, 104)
        Me.FrameStatus.Name = "FrameStatus"
        Me.FrameStatus.Size = New System.Drawing.Size(165, 63)
        Me.FrameStatus.TabIndex = 1199
        Me.FrameStatus.TabStop = False
        Me.FrameStatus.Text = "Estado"
        '
        'LedStop
        '
        Me.LedStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedStop.Location = New System.Drawing.Point(17, 41)
        Me.LedStop.Name = "LedStop"
        Me.LedStop.Size = New System.Drawing.Size(20, 8)
        Me.LedStop.TabIndex = 123
        '
        'LabelStop
        '
        Me.LabelStop.AutoSize = True
        Me.LabelStop.BackColor = System.Drawing.Color.Transparent
        Me.LabelStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStop.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelStop.Location = New System.Drawing.Point(37, 38)
        Me.LabelStop.Name = "LabelStop"
        Me.LabelStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStop.Size = New System.Drawing.Size(33, 13)
        Me.LabelStop.TabIndex = 122
        Me.LabelStop.Text = "STOP"
        Me.LabelStop.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LedRun
        '
        Me.LedRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedRun.Location = New System.Drawing.Point(17, 22)
        Me.LedRun.Name = "LedRun"
        Me.LedRun.Size = New System.Drawing.Size(20, 8)
        Me.LedRun.TabIndex = 121
        '
        'LabelRun
        '
        Me.LabelRun.AutoSize = True
        Me.LabelRun.BackColor = System.Drawing.Color.Transparent
        Me.LabelRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRun.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRun.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelRun.Location = New System.Drawing.Point(37, 19)
        Me.LabelRun.Name = "LabelRun"
        Me.LabelRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRun.Size = New System.Drawing.Size(28, 13)
        Me.LabelRun.TabIndex = 120
        Me.LabelRun.Text = "RUN"
        Me.LabelRun.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PatronLedNaranja
        '
        Me.PatronLedNaranja.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PatronLedNaranja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedNaranja.Location = New System.Drawing.Point(256, 480)
        Me.PatronLedNaranja.Name = "PatronLedNaranja"
        Me.PatronLedNaranja.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedNaranja.TabIndex = 1202
        Me.PatronLedNaranja.Visible = False
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.DimGray
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(256, 507)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedApagado.TabIndex = 1201
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedVerde
        '
        Me.PatronLedVerde.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PatronLedVerde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedVerde.Location = New System.Drawing.Point(256, 501)
        Me.PatronLedVerde.Name = "PatronLedVerde"
        Me.PatronLedVerde.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedVerde.TabIndex = 1200
        Me.PatronLedVerde.Visible = False
        '
        'Monitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(372, 640)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Monitor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduzca el nuevo valor"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.PanelContenedorFormulario.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.FrameStatus.ResumeLayout(False)
        Me.FrameStatus.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents _DataModulo_15 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_14 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_13 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_12 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_11 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_10 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_9 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_8 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_7 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_6 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_5 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_4 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_3 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_2 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_1 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_0 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_31 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_30 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_29 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_28 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_27 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_26 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_25 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_24 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_23 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_22 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_21 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_20 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_19 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_18 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_17 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_16 As System.Windows.Forms.Label
    Friend WithEvents TextVar31 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar30 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar29 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar28 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar27 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar26 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar25 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar24 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar23 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar22 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar21 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar20 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar19 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar18 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar17 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar16 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar15 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar14 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar13 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar12 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar11 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar10 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar9 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar8 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar7 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar6 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar5 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar4 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar3 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar2 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar1 As System.Windows.Forms.TextBox
    Friend WithEvents TextVar0 As System.Windows.Forms.TextBox
    Friend WithEvents LabelReadInfo As System.Windows.Forms.Label
    Friend WithEvents TextWrite As System.Windows.Forms.TextBox
    Friend WithEvents LabelWriteInfo As System.Windows.Forms.Label
    Friend WithEvents BtnWrite As System.Windows.Forms.Button
    Friend WithEvents LabelWrRes As System.Windows.Forms.Label
    Friend WithEvents LabelValue As System.Windows.Forms.Label
    Friend WithEvents LabelVar As System.Windows.Forms.Label
    Friend WithEvents FrameStatus As System.Windows.Forms.GroupBox
    Friend WithEvents LedStop As System.Windows.Forms.Panel
    Public WithEvents LabelStop As System.Windows.Forms.Label
    Friend WithEvents LedRun As System.Windows.Forms.Panel
    Public WithEvents LabelRun As System.Windows.Forms.Label
    Friend WithEvents PatronLedNaranja As System.Windows.Forms.Panel
    Friend WithEvents PatronLedApagado As System.Windows.Forms.Panel
    Friend WithEvents PatronLedVerde As System.Windows.Forms.Panel
End Class
End Namespace
