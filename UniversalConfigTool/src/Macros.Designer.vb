Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Macros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Macros))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MacroNum = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MacroName = New System.Windows.Forms.TextBox()
        Me.MacroCommand = New System.Windows.Forms.TextBox()
        Me.AddBut = New System.Windows.Forms.Button()
        Me.AddEqBut = New System.Windows.Forms.Button()
        Me.DelBut = New System.Windows.Forms.Button()
        Me.FreeMem = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MacroPool = New System.Windows.Forms.ListBox()
        Me.GroupPUMMacro = New System.Windows.Forms.GroupBox()
        Me.PUM = New System.Windows.Forms.ComboBox()
        Me.LabelPUM = New System.Windows.Forms.Label()
        Me.GroupTbl = New System.Windows.Forms.GroupBox()
        Me.ButtonWizDordera = New System.Windows.Forms.Button()
        Me.ButtonWiz = New System.Windows.Forms.Button()
        Me.LabelSize = New System.Windows.Forms.Label()
        Me.LabelUso1 = New System.Windows.Forms.Label()
        Me.LabelUso = New System.Windows.Forms.Label()
        Me.BtnDesplazarAccionAbajo = New System.Windows.Forms.Button()
        Me.BtnDesplazarAccionArriba = New System.Windows.Forms.Button()
        Me.ButtonDel = New System.Windows.Forms.Button()
        Me.LabelTabla = New System.Windows.Forms.Label()
        Me.LabelConv = New System.Windows.Forms.Label()
        Me.LabelCrudo = New System.Windows.Forms.Label()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.TextBoxConv = New System.Windows.Forms.TextBox()
        Me.TextBoxRaw = New System.Windows.Forms.TextBox()
        Me.ComboBoxTabla = New System.Windows.Forms.ComboBox()
        Me.Tbl = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LabelTbl = New System.Windows.Forms.Label()
        Me.PCircle = New UniversalConfigTool.ProgressCircle()
        Me.GroupWUMMacro = New System.Windows.Forms.GroupBox()
        Me.WUM = New System.Windows.Forms.ComboBox()
        Me.LabelWUM = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupPUMMacro.SuspendLayout()
        Me.GroupTbl.SuspendLayout()
        Me.GroupWUMMacro.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(-12, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Macro / Equacion:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MacroNum
        '
        Me.MacroNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MacroNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MacroNum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MacroNum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacroNum.ForeColor = System.Drawing.Color.White
        Me.MacroNum.FormattingEnabled = True
        Me.MacroNum.Location = New System.Drawing.Point(121, 23)
        Me.MacroNum.Name = "MacroNum"
        Me.MacroNum.Size = New System.Drawing.Size(56, 23)
        Me.MacroNum.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(160, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Nombre:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(372, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Comando:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'MacroName
        '
        Me.MacroName.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MacroName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MacroName.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacroName.ForeColor = System.Drawing.Color.White
        Me.MacroName.Location = New System.Drawing.Point(243, 23)
        Me.MacroName.MaxLength = 50
        Me.MacroName.Name = "MacroName"
        Me.MacroName.Size = New System.Drawing.Size(131, 23)
        Me.MacroName.TabIndex = 13
        '
        'MacroCommand
        '
        Me.MacroCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MacroCommand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MacroCommand.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacroCommand.ForeColor = System.Drawing.Color.White
        Me.MacroCommand.Location = New System.Drawing.Point(448, 23)
        Me.MacroCommand.MaxLength = 160
        Me.MacroCommand.Name = "MacroCommand"
        Me.MacroCommand.Size = New System.Drawing.Size(280, 23)
        Me.MacroCommand.TabIndex = 14
        '
        'AddBut
        '
        Me.AddBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.AddBut.BackgroundImage = CType(resources.GetObject("AddBut.BackgroundImage"), System.Drawing.Image)
        Me.AddBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddBut.FlatAppearance.BorderSize = 0
        Me.AddBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AddBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AddBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddBut.ForeColor = System.Drawing.Color.White
        Me.AddBut.Location = New System.Drawing.Point(210, 70)
        Me.AddBut.Name = "AddBut"
        Me.AddBut.Size = New System.Drawing.Size(132, 29)
        Me.AddBut.TabIndex = 15
        Me.AddBut.Text = "Añadir Macro"
        Me.AddBut.UseVisualStyleBackColor = False
        '
        'AddEqBut
        '
        Me.AddEqBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.AddEqBut.BackgroundImage = CType(resources.GetObject("AddEqBut.BackgroundImage"), System.Drawing.Image)
        Me.AddEqBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddEqBut.FlatAppearance.BorderSize = 0
        Me.AddEqBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AddEqBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AddEqBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEqBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEqBut.ForeColor = System.Drawing.Color.White
        Me.AddEqBut.Location = New System.Drawing.Point(359, 70)
        Me.AddEqBut.Name = "AddEqBut"
        Me.AddEqBut.Size = New System.Drawing.Size(132, 29)
        Me.AddEqBut.TabIndex = 16
        Me.AddEqBut.Text = "Añadir Ecuacion"
        Me.AddEqBut.UseVisualStyleBackColor = False
        '
        'DelBut
        '
        Me.DelBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DelBut.BackgroundImage = CType(resources.GetObject("DelBut.BackgroundImage"), System.Drawing.Image)
        Me.DelBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelBut.FlatAppearance.BorderSize = 0
        Me.DelBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DelBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DelBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelBut.ForeColor = System.Drawing.Color.White
        Me.DelBut.Location = New System.Drawing.Point(508, 70)
        Me.DelBut.Name = "DelBut"
        Me.DelBut.Size = New System.Drawing.Size(132, 29)
        Me.DelBut.TabIndex = 17
        Me.DelBut.Text = "Eliminar"
        Me.DelBut.UseVisualStyleBackColor = False
        '
        'FreeMem
        '
        Me.FreeMem.AutoSize = True
        Me.FreeMem.BackColor = System.Drawing.Color.Transparent
        Me.FreeMem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreeMem.ForeColor = System.Drawing.Color.White
        Me.FreeMem.Location = New System.Drawing.Point(510, 109)
        Me.FreeMem.Name = "FreeMem"
        Me.FreeMem.Size = New System.Drawing.Size(162, 20)
        Me.FreeMem.TabIndex = 18
        Me.FreeMem.Text = "Memoria restante 1024"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(15, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 15)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Doble click para editar:"
        '
        'MacroPool
        '
        Me.MacroPool.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.MacroPool.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MacroPool.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacroPool.ForeColor = System.Drawing.Color.White
        Me.MacroPool.FormattingEnabled = True
        Me.MacroPool.ItemHeight = 15
        Me.MacroPool.Location = New System.Drawing.Point(18, 132)
        Me.MacroPool.Name = "MacroPool"
        Me.MacroPool.Size = New System.Drawing.Size(710, 422)
        Me.MacroPool.TabIndex = 20
        '
        'GroupPUMMacro
        '
        Me.GroupPUMMacro.BackColor = System.Drawing.Color.Transparent
        Me.GroupPUMMacro.BackgroundImage = CType(resources.GetObject("GroupPUMMacro.BackgroundImage"), System.Drawing.Image)
        Me.GroupPUMMacro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupPUMMacro.Controls.Add(Me.PUM)
        Me.GroupPUMMacro.Controls.Add(Me.LabelPUM)
        Me.GroupPUMMacro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupPUMMacro.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPUMMacro.ForeColor = System.Drawing.Color.White
        Me.GroupPUMMacro.Location = New System.Drawing.Point(758, 12)
        Me.GroupPUMMacro.Name = "GroupPUMMacro"
        Me.GroupPUMMacro.Size = New System.Drawing.Size(430, 60)
        Me.GroupPUMMacro.TabIndex = 42
        Me.GroupPUMMacro.TabStop = False
        Me.GroupPUMMacro.Text = "Macro de encendido"
        '
        'PUM
        '
        Me.PUM.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PUM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PUM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PUM.ForeColor = System.Drawing.Color.White
        Me.PUM.FormattingEnabled = True
        Me.PUM.Location = New System.Drawing.Point(14, 22)
        Me.PUM.Name = "PUM"
        Me.PUM.Size = New System.Drawing.Size(56, 23)
        Me.PUM.TabIndex = 14
        '
        'LabelPUM
        '
        Me.LabelPUM.BackColor = System.Drawing.Color.Transparent
        Me.LabelPUM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPUM.ForeColor = System.Drawing.Color.White
        Me.LabelPUM.Location = New System.Drawing.Point(109, 17)
        Me.LabelPUM.Name = "LabelPUM"
        Me.LabelPUM.Size = New System.Drawing.Size(306, 31)
        Me.LabelPUM.TabIndex = 13
        Me.LabelPUM.Text = "La macro seleccionada se ejecutara automáticamente tras el encendido del disposit" & _
    "ivo."
        Me.LabelPUM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupTbl
        '
        Me.GroupTbl.BackColor = System.Drawing.Color.Transparent
        Me.GroupTbl.BackgroundImage = CType(resources.GetObject("GroupTbl.BackgroundImage"), System.Drawing.Image)
        Me.GroupTbl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupTbl.Controls.Add(Me.ButtonWizDordera)
        Me.GroupTbl.Controls.Add(Me.ButtonWiz)
        Me.GroupTbl.Controls.Add(Me.LabelSize)
        Me.GroupTbl.Controls.Add(Me.LabelUso1)
        Me.GroupTbl.Controls.Add(Me.LabelUso)
        Me.GroupTbl.Controls.Add(Me.BtnDesplazarAccionAbajo)
        Me.GroupTbl.Controls.Add(Me.BtnDesplazarAccionArriba)
        Me.GroupTbl.Controls.Add(Me.ButtonDel)
        Me.GroupTbl.Controls.Add(Me.LabelTabla)
        Me.GroupTbl.Controls.Add(Me.LabelConv)
        Me.GroupTbl.Controls.Add(Me.LabelCrudo)
        Me.GroupTbl.Controls.Add(Me.ButtonAdd)
        Me.GroupTbl.Controls.Add(Me.TextBoxConv)
        Me.GroupTbl.Controls.Add(Me.TextBoxRaw)
        Me.GroupTbl.Controls.Add(Me.ComboBoxTabla)
        Me.GroupTbl.Controls.Add(Me.Tbl)
        Me.GroupTbl.Controls.Add(Me.LabelTbl)
        Me.GroupTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupTbl.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupTbl.ForeColor = System.Drawing.Color.White
        Me.GroupTbl.Location = New System.Drawing.Point(758, 151)
        Me.GroupTbl.Name = "GroupTbl"
        Me.GroupTbl.Size = New System.Drawing.Size(430, 403)
        Me.GroupTbl.TabIndex = 44
        Me.GroupTbl.TabStop = False
        Me.GroupTbl.Text = "Tablas de conversión"
        '
        'ButtonWizDordera
        '
        Me.ButtonWizDordera.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonWizDordera.BackgroundImage = CType(resources.GetObject("ButtonWizDordera.BackgroundImage"), System.Drawing.Image)
        Me.ButtonWizDordera.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWizDordera.FlatAppearance.BorderSize = 0
        Me.ButtonWizDordera.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWizDordera.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWizDordera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWizDordera.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWizDordera.ForeColor = System.Drawing.Color.White
        Me.ButtonWizDordera.Location = New System.Drawing.Point(14, 322)
        Me.ButtonWizDordera.Name = "ButtonWizDordera"
        Me.ButtonWizDordera.Size = New System.Drawing.Size(191, 29)
        Me.ButtonWizDordera.TabIndex = 60
        Me.ButtonWizDordera.Text = "Asistente Dordera"
        Me.ButtonWizDordera.UseVisualStyleBackColor = False
        '
        'ButtonWiz
        '
        Me.ButtonWiz.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonWiz.BackgroundImage = CType(resources.GetObject("ButtonWiz.BackgroundImage"), System.Drawing.Image)
        Me.ButtonWiz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWiz.FlatAppearance.BorderSize = 0
        Me.ButtonWiz.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWiz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWiz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWiz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWiz.ForeColor = System.Drawing.Color.White
        Me.ButtonWiz.Location = New System.Drawing.Point(14, 357)
        Me.ButtonWiz.Name = "ButtonWiz"
        Me.ButtonWiz.Size = New System.Drawing.Size(191, 29)
        Me.ButtonWiz.TabIndex = 59
        Me.ButtonWiz.Text = "Asistente Manning"
        Me.ButtonWiz.UseVisualStyleBackColor = False
        '
        'LabelSize
        '
        Me.LabelSize.BackColor = System.Drawing.Color.Transparent
        Me.LabelSize.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSize.Location = New System.Drawing.Point(218, 409)
        Me.LabelSize.Name = "LabelSize"
        Me.LabelSize.Size = New System.Drawing.Size(197, 17)
        Me.LabelSize.TabIndex = 58
        Me.LabelSize.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUso1
        '
        Me.LabelUso1.BackColor = System.Drawing.Color.Transparent
        Me.LabelUso1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUso1.ForeColor = System.Drawing.Color.White
        Me.LabelUso1.Location = New System.Drawing.Point(6, 83)
        Me.LabelUso1.Name = "LabelUso1"
        Me.LabelUso1.Size = New System.Drawing.Size(206, 44)
        Me.LabelUso1.TabIndex = 57
        Me.LabelUso1.Text = "Retorna el valor de ingeniería de 'y' empleando la tabla 'x'."
        '
        'LabelUso
        '
        Me.LabelUso.BackColor = System.Drawing.Color.Transparent
        Me.LabelUso.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUso.Location = New System.Drawing.Point(6, 66)
        Me.LabelUso.Name = "LabelUso"
        Me.LabelUso.Size = New System.Drawing.Size(206, 17)
        Me.LabelUso.TabIndex = 56
        Me.LabelUso.Text = "Uso: TBLx(y)"
        '
        'BtnDesplazarAccionAbajo
        '
        Me.BtnDesplazarAccionAbajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnDesplazarAccionAbajo.BackgroundImage = CType(resources.GetObject("BtnDesplazarAccionAbajo.BackgroundImage"), System.Drawing.Image)
        Me.BtnDesplazarAccionAbajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDesplazarAccionAbajo.FlatAppearance.BorderSize = 0
        Me.BtnDesplazarAccionAbajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionAbajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionAbajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDesplazarAccionAbajo.ForeColor = System.Drawing.Color.White
        Me.BtnDesplazarAccionAbajo.Location = New System.Drawing.Point(195, 248)
        Me.BtnDesplazarAccionAbajo.Name = "BtnDesplazarAccionAbajo"
        Me.BtnDesplazarAccionAbajo.Size = New System.Drawing.Size(22, 22)
        Me.BtnDesplazarAccionAbajo.TabIndex = 55
        Me.BtnDesplazarAccionAbajo.Text = "↓"
        Me.BtnDesplazarAccionAbajo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDesplazarAccionAbajo.UseVisualStyleBackColor = False
        '
        'BtnDesplazarAccionArriba
        '
        Me.BtnDesplazarAccionArriba.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnDesplazarAccionArriba.BackgroundImage = CType(resources.GetObject("BtnDesplazarAccionArriba.BackgroundImage"), System.Drawing.Image)
        Me.BtnDesplazarAccionArriba.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDesplazarAccionArriba.FlatAppearance.BorderSize = 0
        Me.BtnDesplazarAccionArriba.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionArriba.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionArriba.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDesplazarAccionArriba.ForeColor = System.Drawing.Color.White
        Me.BtnDesplazarAccionArriba.Location = New System.Drawing.Point(195, 224)
        Me.BtnDesplazarAccionArriba.Name = "BtnDesplazarAccionArriba"
        Me.BtnDesplazarAccionArriba.Size = New System.Drawing.Size(22, 22)
        Me.BtnDesplazarAccionArriba.TabIndex = 54
        Me.BtnDesplazarAccionArriba.Text = "↑"
        Me.BtnDesplazarAccionArriba.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDesplazarAccionArriba.UseVisualStyleBackColor = False
        '
        'ButtonDel
        '
        Me.ButtonDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonDel.BackgroundImage = CType(resources.GetObject("ButtonDel.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonDel.FlatAppearance.BorderSize = 0
        Me.ButtonDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonDel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDel.ForeColor = System.Drawing.Color.White
        Me.ButtonDel.Location = New System.Drawing.Point(14, 249)
        Me.ButtonDel.Name = "ButtonDel"
        Me.ButtonDel.Size = New System.Drawing.Size(170, 29)
        Me.ButtonDel.TabIndex = 53
        Me.ButtonDel.Text = "Quitar"
        Me.ButtonDel.UseVisualStyleBackColor = False
        '
        'LabelTabla
        '
        Me.LabelTabla.BackColor = System.Drawing.Color.Transparent
        Me.LabelTabla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTabla.ForeColor = System.Drawing.Color.White
        Me.LabelTabla.Location = New System.Drawing.Point(15, 127)
        Me.LabelTabla.Name = "LabelTabla"
        Me.LabelTabla.Size = New System.Drawing.Size(70, 15)
        Me.LabelTabla.TabIndex = 52
        Me.LabelTabla.Text = "Tabla:"
        Me.LabelTabla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelConv
        '
        Me.LabelConv.BackColor = System.Drawing.Color.Transparent
        Me.LabelConv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelConv.ForeColor = System.Drawing.Color.White
        Me.LabelConv.Location = New System.Drawing.Point(109, 169)
        Me.LabelConv.Name = "LabelConv"
        Me.LabelConv.Size = New System.Drawing.Size(70, 15)
        Me.LabelConv.TabIndex = 51
        Me.LabelConv.Text = "Convertido:"
        Me.LabelConv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCrudo
        '
        Me.LabelCrudo.BackColor = System.Drawing.Color.Transparent
        Me.LabelCrudo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCrudo.ForeColor = System.Drawing.Color.White
        Me.LabelCrudo.Location = New System.Drawing.Point(16, 169)
        Me.LabelCrudo.Name = "LabelCrudo"
        Me.LabelCrudo.Size = New System.Drawing.Size(70, 15)
        Me.LabelCrudo.TabIndex = 50
        Me.LabelCrudo.Text = "Crudo:"
        Me.LabelCrudo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonAdd
        '
        Me.ButtonAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonAdd.BackgroundImage = CType(resources.GetObject("ButtonAdd.BackgroundImage"), System.Drawing.Image)
        Me.ButtonAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonAdd.FlatAppearance.BorderSize = 0
        Me.ButtonAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAdd.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAdd.ForeColor = System.Drawing.Color.White
        Me.ButtonAdd.Location = New System.Drawing.Point(14, 214)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(170, 29)
        Me.ButtonAdd.TabIndex = 49
        Me.ButtonAdd.Text = "Añadir"
        Me.ButtonAdd.UseVisualStyleBackColor = False
        '
        'TextBoxConv
        '
        Me.TextBoxConv.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxConv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxConv.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxConv.ForeColor = System.Drawing.Color.White
        Me.TextBoxConv.Location = New System.Drawing.Point(107, 185)
        Me.TextBoxConv.MaxLength = 50
        Me.TextBoxConv.Name = "TextBoxConv"
        Me.TextBoxConv.Size = New System.Drawing.Size(77, 23)
        Me.TextBoxConv.TabIndex = 48
        '
        'TextBoxRaw
        '
        Me.TextBoxRaw.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxRaw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRaw.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRaw.ForeColor = System.Drawing.Color.White
        Me.TextBoxRaw.Location = New System.Drawing.Point(14, 185)
        Me.TextBoxRaw.MaxLength = 50
        Me.TextBoxRaw.Name = "TextBoxRaw"
        Me.TextBoxRaw.Size = New System.Drawing.Size(77, 23)
        Me.TextBoxRaw.TabIndex = 47
        '
        'ComboBoxTabla
        '
        Me.ComboBoxTabla.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxTabla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTabla.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxTabla.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTabla.ForeColor = System.Drawing.Color.White
        Me.ComboBoxTabla.FormattingEnabled = True
        Me.ComboBoxTabla.Location = New System.Drawing.Point(14, 143)
        Me.ComboBoxTabla.Name = "ComboBoxTabla"
        Me.ComboBoxTabla.Size = New System.Drawing.Size(56, 23)
        Me.ComboBoxTabla.TabIndex = 15
        '
        'Tbl
        '
        Me.Tbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Tbl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.Tbl.ForeColor = System.Drawing.Color.White
        Me.Tbl.FullRowSelect = True
        Me.Tbl.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.Tbl.Location = New System.Drawing.Point(218, 22)
        Me.Tbl.MultiSelect = False
        Me.Tbl.Name = "Tbl"
        Me.Tbl.Size = New System.Drawing.Size(197, 364)
        Me.Tbl.TabIndex = 45
        Me.Tbl.UseCompatibleStateImageBehavior = False
        Me.Tbl.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Valor crudo"
        Me.ColumnHeader1.Width = 77
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Valor convertido"
        Me.ColumnHeader2.Width = 98
        '
        'LabelTbl
        '
        Me.LabelTbl.BackColor = System.Drawing.Color.Transparent
        Me.LabelTbl.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTbl.ForeColor = System.Drawing.Color.White
        Me.LabelTbl.Location = New System.Drawing.Point(6, 19)
        Me.LabelTbl.Name = "LabelTbl"
        Me.LabelTbl.Size = New System.Drawing.Size(206, 56)
        Me.LabelTbl.TabIndex = 44
        Me.LabelTbl.Text = "Las tablas de conversión se emplean para convertir magnitudes con una relación no" & _
    " lineal."
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.ForeColor = System.Drawing.Color.White
        Me.PCircle.Location = New System.Drawing.Point(678, 79)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 38
        '
        'GroupWUMMacro
        '
        Me.GroupWUMMacro.BackColor = System.Drawing.Color.Transparent
        Me.GroupWUMMacro.BackgroundImage = CType(resources.GetObject("GroupWUMMacro.BackgroundImage"), System.Drawing.Image)
        Me.GroupWUMMacro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupWUMMacro.Controls.Add(Me.WUM)
        Me.GroupWUMMacro.Controls.Add(Me.LabelWUM)
        Me.GroupWUMMacro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupWUMMacro.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupWUMMacro.ForeColor = System.Drawing.Color.White
        Me.GroupWUMMacro.Location = New System.Drawing.Point(758, 81)
        Me.GroupWUMMacro.Name = "GroupWUMMacro"
        Me.GroupWUMMacro.Size = New System.Drawing.Size(430, 60)
        Me.GroupWUMMacro.TabIndex = 43
        Me.GroupWUMMacro.TabStop = False
        Me.GroupWUMMacro.Text = "Macro de activacion por iman"
        '
        'WUM
        '
        Me.WUM.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.WUM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WUM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WUM.ForeColor = System.Drawing.Color.White
        Me.WUM.FormattingEnabled = True
        Me.WUM.Location = New System.Drawing.Point(14, 22)
        Me.WUM.Name = "WUM"
        Me.WUM.Size = New System.Drawing.Size(56, 23)
        Me.WUM.TabIndex = 14
        '
        'LabelWUM
        '
        Me.LabelWUM.BackColor = System.Drawing.Color.Transparent
        Me.LabelWUM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWUM.ForeColor = System.Drawing.Color.White
        Me.LabelWUM.Location = New System.Drawing.Point(109, 17)
        Me.LabelWUM.Name = "LabelWUM"
        Me.LabelWUM.Size = New System.Drawing.Size(306, 31)
        Me.LabelWUM.TabIndex = 13
        Me.LabelWUM.Text = "La macro seleccionada se ejecutara automáticamente tras la activacion por iman de" & _
    "l dispositivo."
        Me.LabelWUM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Macros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.GroupWUMMacro)
        Me.Controls.Add(Me.GroupTbl)
        Me.Controls.Add(Me.GroupPUMMacro)
        Me.Controls.Add(Me.PCircle)
        Me.Controls.Add(Me.MacroPool)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.FreeMem)
        Me.Controls.Add(Me.DelBut)
        Me.Controls.Add(Me.AddEqBut)
        Me.Controls.Add(Me.AddBut)
        Me.Controls.Add(Me.MacroCommand)
        Me.Controls.Add(Me.MacroName)
        Me.Controls.Add(Me.MacroNum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Macros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupPUMMacro.ResumeLayout(False)
        Me.GroupTbl.ResumeLayout(False)
        Me.GroupTbl.PerformLayout()
        Me.GroupWUMMacro.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MacroNum As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MacroName As System.Windows.Forms.TextBox
    Friend WithEvents MacroCommand As System.Windows.Forms.TextBox
    Friend WithEvents AddBut As System.Windows.Forms.Button
    Friend WithEvents AddEqBut As System.Windows.Forms.Button
    Friend WithEvents DelBut As System.Windows.Forms.Button
    Friend WithEvents FreeMem As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MacroPool As System.Windows.Forms.ListBox
    Friend WithEvents PCircle As UniversalConfigTool.ProgressCircle
    Friend WithEvents GroupPUMMacro As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPUM As System.Windows.Forms.Label
    Friend WithEvents PUM As System.Windows.Forms.ComboBox
    Friend WithEvents GroupTbl As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTbl As System.Windows.Forms.Label
    Friend WithEvents Tbl As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelTabla As System.Windows.Forms.Label
    Friend WithEvents LabelConv As System.Windows.Forms.Label
    Friend WithEvents LabelCrudo As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents TextBoxConv As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRaw As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxTabla As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonDel As System.Windows.Forms.Button
    Friend WithEvents BtnDesplazarAccionAbajo As System.Windows.Forms.Button
    Friend WithEvents BtnDesplazarAccionArriba As System.Windows.Forms.Button
    Friend WithEvents LabelUso1 As System.Windows.Forms.Label
    Friend WithEvents LabelUso As System.Windows.Forms.Label
    Friend WithEvents LabelSize As System.Windows.Forms.Label
    Friend WithEvents ButtonWiz As System.Windows.Forms.Button
    Friend WithEvents ButtonWizDordera As System.Windows.Forms.Button
    Friend WithEvents GroupWUMMacro As System.Windows.Forms.GroupBox
    Friend WithEvents WUM As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWUM As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
