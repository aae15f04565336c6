Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeZoneSet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TimeZoneSet))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.GroupBoxTimeConf = New System.Windows.Forms.GroupBox()
        Me.OptManual = New UniversalConfigTool.CustomRadioButton()
        Me.OptSameAsComputer = New UniversalConfigTool.CustomRadioButton()
        Me.LabelTZ = New System.Windows.Forms.Label()
        Me.ComboTZ = New System.Windows.Forms.ComboBox()
        Me.FrameDST = New System.Windows.Forms.GroupBox()
        Me.ComboDSTHourWinter = New System.Windows.Forms.ComboBox()
        Me.ComboDSTMonthWinter = New System.Windows.Forms.ComboBox()
        Me.ComboDSTDayWinter = New System.Windows.Forms.ComboBox()
        Me.ComboDSTWeekWinter = New System.Windows.Forms.ComboBox()
        Me.LabelWinter = New System.Windows.Forms.Label()
        Me.ComboDSTHourSummer = New System.Windows.Forms.ComboBox()
        Me.ComboDSTMonthSummer = New System.Windows.Forms.ComboBox()
        Me.ComboDSTDaySummer = New System.Windows.Forms.ComboBox()
        Me.ComboDSTWeekSummer = New System.Windows.Forms.ComboBox()
        Me.LabelSummer = New System.Windows.Forms.Label()
        Me.CheckDisable = New UniversalConfigTool.CustomCheckBox()
        Me.LabelDe = New System.Windows.Forms.Label()
        Me.LabelDe1 = New System.Windows.Forms.Label()
        Me.LabelALas = New System.Windows.Forms.Label()
        Me.LabelALas1 = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.GroupBoxTimeConf.SuspendLayout()
        Me.FrameDST.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.SuspendLayout()
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.OKButton.BackgroundImage = CType(resources.GetObject("OKButton.BackgroundImage"), System.Drawing.Image)
        Me.OKButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OKButton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OKButton.FlatAppearance.BorderSize = 0
        Me.OKButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OKButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OKButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.Color.White
        Me.OKButton.Location = New System.Drawing.Point(111, 238)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 29)
        Me.OKButton.TabIndex = 6
        Me.OKButton.Text = "Aceptar"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'CancelarButton
        '
        Me.CancelarButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.CancelarButton.BackgroundImage = CType(resources.GetObject("CancelarButton.BackgroundImage"), System.Drawing.Image)
        Me.CancelarButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelarButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelarButton.FlatAppearance.BorderSize = 0
        Me.CancelarButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CancelarButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CancelarButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelarButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarButton.ForeColor = System.Drawing.Color.White
        Me.CancelarButton.Location = New System.Drawing.Point(241, 238)
        Me.CancelarButton.Name = "CancelarButton"
        Me.CancelarButton.Size = New System.Drawing.Size(94, 29)
        Me.CancelarButton.TabIndex = 7
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.UseVisualStyleBackColor = False
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.GroupBoxTimeConf)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(445, 280)
        Me.PanelContenedorFormulario.TabIndex = 13
        '
        'GroupBoxTimeConf
        '
        Me.GroupBoxTimeConf.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxTimeConf.BackgroundImage = CType(resources.GetObject("GroupBoxTimeConf.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxTimeConf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxTimeConf.Controls.Add(Me.OptManual)
        Me.GroupBoxTimeConf.Controls.Add(Me.OptSameAsComputer)
        Me.GroupBoxTimeConf.Controls.Add(Me.LabelTZ)
        Me.GroupBoxTimeConf.Controls.Add(Me.ComboTZ)
        Me.GroupBoxTimeConf.Controls.Add(Me.FrameDST)
        Me.GroupBoxTimeConf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxTimeConf.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTimeConf.ForeColor = System.Drawing.Color.White
        Me.GroupBoxTimeConf.Location = New System.Drawing.Point(11, 31)
        Me.GroupBoxTimeConf.Name = "GroupBoxTimeConf"
        Me.GroupBoxTimeConf.Size = New System.Drawing.Size(421, 199)
        Me.GroupBoxTimeConf.TabIndex = 17
        Me.GroupBoxTimeConf.TabStop = False
        '
        'OptManual
        '
        Me.OptManual.AutoSize = True
        Me.OptManual.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.OptManual.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptManual.FillImage = Nothing
        Me.OptManual.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptManual.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptManual.Location = New System.Drawing.Point(160, -1)
        Me.OptManual.Name = "OptManual"
        Me.OptManual.Size = New System.Drawing.Size(64, 19)
        Me.OptManual.TabIndex = 108
        Me.OptManual.Text = "Manual"
        Me.OptManual.UseVisualStyleBackColor = False
        '
        'OptSameAsComputer
        '
        Me.OptSameAsComputer.AutoSize = True
        Me.OptSameAsComputer.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.OptSameAsComputer.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptSameAsComputer.FillImage = Nothing
        Me.OptSameAsComputer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptSameAsComputer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptSameAsComputer.Location = New System.Drawing.Point(9, -1)
        Me.OptSameAsComputer.Name = "OptSameAsComputer"
        Me.OptSameAsComputer.Size = New System.Drawing.Size(134, 19)
        Me.OptSameAsComputer.TabIndex = 108
        Me.OptSameAsComputer.Text = "La de este ordenador"
        Me.OptSameAsComputer.UseVisualStyleBackColor = False
        '
        'LabelTZ
        '
        Me.LabelTZ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTZ.Location = New System.Drawing.Point(147, 23)
        Me.LabelTZ.Name = "LabelTZ"
        Me.LabelTZ.Size = New System.Drawing.Size(108, 20)
        Me.LabelTZ.TabIndex = 4
        Me.LabelTZ.Text = "Zona horaria:"
        Me.LabelTZ.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboTZ
        '
        Me.ComboTZ.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboTZ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTZ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboTZ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTZ.ForeColor = System.Drawing.Color.White
        Me.ComboTZ.FormattingEnabled = True
        Me.ComboTZ.Location = New System.Drawing.Point(256, 20)
        Me.ComboTZ.Name = "ComboTZ"
        Me.ComboTZ.Size = New System.Drawing.Size(155, 23)
        Me.ComboTZ.TabIndex = 1
        '
        'FrameDST
        '
        Me.FrameDST.BackColor = System.Drawing.Color.Transparent
        Me.FrameDST.Controls.Add(Me.ComboDSTHourWinter)
        Me.FrameDST.Controls.Add(Me.ComboDSTMonthWinter)
        Me.FrameDST.Controls.Add(Me.ComboDSTDayWinter)
        Me.FrameDST.Controls.Add(Me.ComboDSTWeekWinter)
        Me.FrameDST.Controls.Add(Me.LabelWinter)
        Me.FrameDST.Controls.Add(Me.ComboDSTHourSummer)
        Me.FrameDST.Controls.Add(Me.ComboDSTMonthSummer)
        Me.FrameDST.Controls.Add(Me.ComboDSTDaySummer)
        Me.FrameDST.Controls.Add(Me.ComboDSTWeekSummer)
        Me.FrameDST.Controls.Add(Me.LabelSummer)
        Me.FrameDST.Controls.Add(Me.CheckDisable)
        Me.FrameDST.Controls.Add(Me.LabelDe)
        Me.FrameDST.Controls.Add(Me.LabelDe1)
        Me.FrameDST.Controls.Add(Me.LabelALas)
        Me.FrameDST.Controls.Add(Me.LabelALas1)
        Me.FrameDST.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameDST.ForeColor = System.Drawing.Color.White
        Me.FrameDST.Location = New System.Drawing.Point(9, 46)
        Me.FrameDST.Name = "FrameDST"
        Me.FrameDST.Size = New System.Drawing.Size(403, 145)
        Me.FrameDST.TabIndex = 10
        Me.FrameDST.TabStop = False
        Me.FrameDST.Text = "Config. horario invierno / verano"
        '
        'ComboDSTHourWinter
        '
        Me.ComboDSTHourWinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTHourWinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTHourWinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTHourWinter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTHourWinter.ForeColor = System.Drawing.Color.White
        Me.ComboDSTHourWinter.FormattingEnabled = True
        Me.ComboDSTHourWinter.Items.AddRange(New Object() {"0:00", "1:00", "2:00", "3:00", "4:00", "5:00", "6:00", "7:00", "8:00", "9:00", "10:00", "11:00", "12:00", "13:00", "14:00", "15:00", "16:00", "17:00", "18:00", "19:00", "20:00", "21:00", "22:00", "23:00"})
        Me.ComboDSTHourWinter.Location = New System.Drawing.Point(332, 111)
        Me.ComboDSTHourWinter.Name = "ComboDSTHourWinter"
        Me.ComboDSTHourWinter.Size = New System.Drawing.Size(66, 23)
        Me.ComboDSTHourWinter.TabIndex = 12
        '
        'ComboDSTMonthWinter
        '
        Me.ComboDSTMonthWinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTMonthWinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTMonthWinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTMonthWinter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTMonthWinter.ForeColor = System.Drawing.Color.White
        Me.ComboDSTMonthWinter.FormattingEnabled = True
        Me.ComboDSTMonthWinter.Items.AddRange(New Object() {"Enero", "Febrero"})
        Me.ComboDSTMonthWinter.Location = New System.Drawing.Point(201, 111)
        Me.ComboDSTMonthWinter.Name = "ComboDSTMonthWinter"
        Me.ComboDSTMonthWinter.Size = New System.Drawing.Size(94, 23)
        Me.ComboDSTMonthWinter.TabIndex = 11
        '
        'ComboDSTDayWinter
        '
        Me.ComboDSTDayWinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTDayWinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTDayWinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTDayWinter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTDayWinter.ForeColor = System.Drawing.Color.White
        Me.ComboDSTDayWinter.FormattingEnabled = True
        Me.ComboDSTDayWinter.Items.AddRange(New Object() {"Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado", "Domingo"})
        Me.ComboDSTDayWinter.Location = New System.Drawing.Point(94, 111)
        Me.ComboDSTDayWinter.Name = "ComboDSTDayWinter"
        Me.ComboDSTDayWinter.Size = New System.Drawing.Size(84, 23)
        Me.ComboDSTDayWinter.TabIndex = 10
        '
        'ComboDSTWeekWinter
        '
        Me.ComboDSTWeekWinter.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTWeekWinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTWeekWinter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTWeekWinter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTWeekWinter.ForeColor = System.Drawing.Color.White
        Me.ComboDSTWeekWinter.FormattingEnabled = True
        Me.ComboDSTWeekWinter.Items.AddRange(New Object() {"Primer", "Segundo", "Tercer", "Cuarto", "Último"})
        Me.ComboDSTWeekWinter.Location = New System.Drawing.Point(6, 111)
        Me.ComboDSTWeekWinter.Name = "ComboDSTWeekWinter"
        Me.ComboDSTWeekWinter.Size = New System.Drawing.Size(84, 23)
        Me.ComboDSTWeekWinter.TabIndex = 9
        '
        'LabelWinter
        '
        Me.LabelWinter.AutoSize = True
        Me.LabelWinter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWinter.Location = New System.Drawing.Point(4, 93)
        Me.LabelWinter.Name = "LabelWinter"
        Me.LabelWinter.Size = New System.Drawing.Size(129, 15)
        Me.LabelWinter.TabIndex = 8
        Me.LabelWinter.Text = "Se retrasará una hora el"
        '
        'ComboDSTHourSummer
        '
        Me.ComboDSTHourSummer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTHourSummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTHourSummer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTHourSummer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTHourSummer.ForeColor = System.Drawing.Color.White
        Me.ComboDSTHourSummer.FormattingEnabled = True
        Me.ComboDSTHourSummer.Items.AddRange(New Object() {"0:00", "1:00", "2:00", "3:00", "4:00", "5:00", "6:00", "7:00", "8:00", "9:00", "10:00", "11:00", "12:00", "13:00", "14:00", "15:00", "16:00", "17:00", "18:00", "19:00", "20:00", "21:00", "22:00", "23:00"})
        Me.ComboDSTHourSummer.Location = New System.Drawing.Point(332, 56)
        Me.ComboDSTHourSummer.Name = "ComboDSTHourSummer"
        Me.ComboDSTHourSummer.Size = New System.Drawing.Size(66, 23)
        Me.ComboDSTHourSummer.TabIndex = 7
        '
        'ComboDSTMonthSummer
        '
        Me.ComboDSTMonthSummer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTMonthSummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTMonthSummer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTMonthSummer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTMonthSummer.ForeColor = System.Drawing.Color.White
        Me.ComboDSTMonthSummer.FormattingEnabled = True
        Me.ComboDSTMonthSummer.Items.AddRange(New Object() {"Enero", "Febrero"})
        Me.ComboDSTMonthSummer.Location = New System.Drawing.Point(201, 56)
        Me.ComboDSTMonthSummer.Name = "ComboDSTMonthSummer"
        Me.ComboDSTMonthSummer.Size = New System.Drawing.Size(94, 23)
        Me.ComboDSTMonthSummer.TabIndex = 6
        '
        'ComboDSTDaySummer
        '
        Me.ComboDSTDaySummer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTDaySummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTDaySummer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTDaySummer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTDaySummer.ForeColor = System.Drawing.Color.White
        Me.ComboDSTDaySummer.FormattingEnabled = True
        Me.ComboDSTDaySummer.Items.AddRange(New Object() {"Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado", "Domingo"})
        Me.ComboDSTDaySummer.Location = New System.Drawing.Point(94, 56)
        Me.ComboDSTDaySummer.Name = "ComboDSTDaySummer"
        Me.ComboDSTDaySummer.Size = New System.Drawing.Size(84, 23)
        Me.ComboDSTDaySummer.TabIndex = 5
        '
        'ComboDSTWeekSummer
        '
        Me.ComboDSTWeekSummer.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboDSTWeekSummer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDSTWeekSummer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboDSTWeekSummer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDSTWeekSummer.ForeColor = System.Drawing.Color.White
        Me.ComboDSTWeekSummer.FormattingEnabled = True
        Me.ComboDSTWeekSummer.Items.AddRange(New Object() {"Primer", "Segundo", "Tercer", "Cuarto", "Último"})
        Me.ComboDSTWeekSummer.Location = New System.Drawing.Point(6, 56)
        Me.ComboDSTWeekSummer.Name = "ComboDSTWeekSummer"
        Me.ComboDSTWeekSummer.Size = New System.Drawing.Size(84, 23)
        Me.ComboDSTWeekSummer.TabIndex = 4
        '
        'LabelSummer
        '
        Me.LabelSummer.AutoSize = True
        Me.LabelSummer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSummer.Location = New System.Drawing.Point(4, 37)
        Me.LabelSummer.Name = "LabelSummer"
        Me.LabelSummer.Size = New System.Drawing.Size(139, 15)
        Me.LabelSummer.TabIndex = 3
        Me.LabelSummer.Text = "Se adelantará una hora el"
        '
        'CheckDisable
        '
        Me.CheckDisable.AutoSize = True
        Me.CheckDisable.BackColor = System.Drawing.Color.Transparent
        Me.CheckDisable.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckDisable.FillImage = Nothing
        Me.CheckDisable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckDisable.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDisable.Location = New System.Drawing.Point(8, 18)
        Me.CheckDisable.Name = "CheckDisable"
        Me.CheckDisable.Size = New System.Drawing.Size(57, 19)
        Me.CheckDisable.TabIndex = 0
        Me.CheckDisable.Text = "Inhibir"
        Me.CheckDisable.UseVisualStyleBackColor = True
        '
        'LabelDe
        '
        Me.LabelDe.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDe.Location = New System.Drawing.Point(173, 60)
        Me.LabelDe.Name = "LabelDe"
        Me.LabelDe.Size = New System.Drawing.Size(35, 20)
        Me.LabelDe.TabIndex = 13
        Me.LabelDe.Text = "de"
        Me.LabelDe.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelDe1
        '
        Me.LabelDe1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDe1.Location = New System.Drawing.Point(173, 116)
        Me.LabelDe1.Name = "LabelDe1"
        Me.LabelDe1.Size = New System.Drawing.Size(35, 20)
        Me.LabelDe1.TabIndex = 14
        Me.LabelDe1.Text = "de"
        Me.LabelDe1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelALas
        '
        Me.LabelALas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelALas.Location = New System.Drawing.Point(296, 60)
        Me.LabelALas.Name = "LabelALas"
        Me.LabelALas.Size = New System.Drawing.Size(38, 20)
        Me.LabelALas.TabIndex = 15
        Me.LabelALas.Text = "A las"
        Me.LabelALas.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelALas1
        '
        Me.LabelALas1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelALas1.Location = New System.Drawing.Point(296, 116)
        Me.LabelALas1.Name = "LabelALas1"
        Me.LabelALas1.Size = New System.Drawing.Size(38, 20)
        Me.LabelALas1.TabIndex = 16
        Me.LabelALas1.Text = "A las"
        Me.LabelALas1.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(443, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(26, 3)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(392, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Ajustes de zona horaria"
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
        Me.BtnCerrar.Location = New System.Drawing.Point(417, 1)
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
        'TimeZoneSet
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CancelarButton
        Me.ClientSize = New System.Drawing.Size(445, 280)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TimeZoneSet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduzca el nuevo valor"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.GroupBoxTimeConf.ResumeLayout(False)
        Me.GroupBoxTimeConf.PerformLayout()
        Me.FrameDST.ResumeLayout(False)
        Me.FrameDST.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBoxTimeConf As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTZ As System.Windows.Forms.Label
    Friend WithEvents ComboTZ As System.Windows.Forms.ComboBox
    Friend WithEvents FrameDST As System.Windows.Forms.GroupBox
    Friend WithEvents ComboDSTHourWinter As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDSTMonthWinter As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDSTDayWinter As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDSTWeekWinter As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWinter As System.Windows.Forms.Label
    Friend WithEvents ComboDSTHourSummer As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDSTMonthSummer As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDSTDaySummer As System.Windows.Forms.ComboBox
    Friend WithEvents ComboDSTWeekSummer As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSummer As System.Windows.Forms.Label
    Friend WithEvents CheckDisable As UniversalConfigTool.CustomCheckBox
    Friend WithEvents LabelDe As System.Windows.Forms.Label
    Friend WithEvents LabelDe1 As System.Windows.Forms.Label
    Friend WithEvents LabelALas As System.Windows.Forms.Label
    Friend WithEvents LabelALas1 As System.Windows.Forms.Label
    Friend WithEvents OptManual As UniversalConfigTool.CustomRadioButton
    Friend WithEvents OptSameAsComputer As UniversalConfigTool.CustomRadioButton
End Class
End Namespace
