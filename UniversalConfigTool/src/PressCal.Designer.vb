Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PressCal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PressCal))
        Me.ButQuit = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.FrameCalProccess = New System.Windows.Forms.GroupBox()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxCurrentPress = New System.Windows.Forms.TextBox()
        Me.ButtonCalPoint = New System.Windows.Forms.Button()
        Me.Cancelar = New System.Windows.Forms.Button()
        Me.LabelBar = New System.Windows.Forms.Label()
        Me.TextBoxRealPress = New System.Windows.Forms.TextBox()
        Me.LabelRealPress = New System.Windows.Forms.Label()
        Me.LabelCurrentPress = New System.Windows.Forms.Label()
        Me.LabelP4 = New System.Windows.Forms.Label()
        Me.LabelP3 = New System.Windows.Forms.Label()
        Me.LabelP2 = New System.Windows.Forms.Label()
        Me.LabelP1 = New System.Windows.Forms.Label()
        Me.LabelP0 = New System.Windows.Forms.Label()
        Me.ComStat = New System.Windows.Forms.Label()
        Me.FrameChar = New System.Windows.Forms.GroupBox()
        Me.TextBoxCalDate = New System.Windows.Forms.TextBox()
        Me.LabelCalDate = New System.Windows.Forms.Label()
        Me.ComboCalPoints = New System.Windows.Forms.ComboBox()
        Me.ComboRangeSel = New System.Windows.Forms.ComboBox()
        Me.ComboSensorSel = New System.Windows.Forms.ComboBox()
        Me.LabelCalPoints = New System.Windows.Forms.Label()
        Me.LabelRange = New System.Windows.Forms.Label()
        Me.LabelSensorSel = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.FrameCalProccess.SuspendLayout()
        Me.FrameChar.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButQuit
        '
        Me.ButQuit.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButQuit.BackgroundImage = CType(resources.GetObject("ButQuit.BackgroundImage"), System.Drawing.Image)
        Me.ButQuit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButQuit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButQuit.FlatAppearance.BorderSize = 0
        Me.ButQuit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButQuit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButQuit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButQuit.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButQuit.ForeColor = System.Drawing.Color.White
        Me.ButQuit.Location = New System.Drawing.Point(111, 411)
        Me.ButQuit.Name = "ButQuit"
        Me.ButQuit.Size = New System.Drawing.Size(104, 29)
        Me.ButQuit.TabIndex = 2
        Me.ButQuit.Text = "Salir"
        Me.ButQuit.UseVisualStyleBackColor = False
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameCalProccess)
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameChar)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.ButQuit)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(330, 450)
        Me.PanelContenedorFormulario.TabIndex = 11
        '
        'FrameCalProccess
        '
        Me.FrameCalProccess.BackColor = System.Drawing.Color.Transparent
        Me.FrameCalProccess.BackgroundImage = CType(resources.GetObject("FrameCalProccess.BackgroundImage"), System.Drawing.Image)
        Me.FrameCalProccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameCalProccess.Controls.Add(Me.ButtonDelete)
        Me.FrameCalProccess.Controls.Add(Me.Label8)
        Me.FrameCalProccess.Controls.Add(Me.TextBoxCurrentPress)
        Me.FrameCalProccess.Controls.Add(Me.ButtonCalPoint)
        Me.FrameCalProccess.Controls.Add(Me.Cancelar)
        Me.FrameCalProccess.Controls.Add(Me.LabelBar)
        Me.FrameCalProccess.Controls.Add(Me.TextBoxRealPress)
        Me.FrameCalProccess.Controls.Add(Me.LabelRealPress)
        Me.FrameCalProccess.Controls.Add(Me.LabelCurrentPress)
        Me.FrameCalProccess.Controls.Add(Me.LabelP4)
        Me.FrameCalProccess.Controls.Add(Me.LabelP3)
        Me.FrameCalProccess.Controls.Add(Me.LabelP2)
        Me.FrameCalProccess.Controls.Add(Me.LabelP1)
        Me.FrameCalProccess.Controls.Add(Me.LabelP0)
        Me.FrameCalProccess.Controls.Add(Me.ComStat)
        Me.FrameCalProccess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameCalProccess.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCalProccess.ForeColor = System.Drawing.Color.White
        Me.FrameCalProccess.Location = New System.Drawing.Point(11, 154)
        Me.FrameCalProccess.Name = "FrameCalProccess"
        Me.FrameCalProccess.Size = New System.Drawing.Size(306, 248)
        Me.FrameCalProccess.TabIndex = 439
        Me.FrameCalProccess.TabStop = False
        Me.FrameCalProccess.Text = "Proceso de calibracion"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonDelete.BackgroundImage = CType(resources.GetObject("ButtonDelete.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonDelete.FlatAppearance.BorderSize = 0
        Me.ButtonDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDelete.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDelete.ForeColor = System.Drawing.Color.White
        Me.ButtonDelete.Location = New System.Drawing.Point(18, 204)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(169, 31)
        Me.ButtonDelete.TabIndex = 455
        Me.ButtonDelete.Text = "Borrar datos calibracion"
        Me.ButtonDelete.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(256, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 20)
        Me.Label8.TabIndex = 454
        Me.Label8.Text = "Bar"
        Me.Label8.Visible = False
        '
        'TextBoxCurrentPress
        '
        Me.TextBoxCurrentPress.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxCurrentPress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCurrentPress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCurrentPress.ForeColor = System.Drawing.Color.White
        Me.TextBoxCurrentPress.Location = New System.Drawing.Point(213, 101)
        Me.TextBoxCurrentPress.MaxLength = 5
        Me.TextBoxCurrentPress.Name = "TextBoxCurrentPress"
        Me.TextBoxCurrentPress.ReadOnly = True
        Me.TextBoxCurrentPress.Size = New System.Drawing.Size(42, 23)
        Me.TextBoxCurrentPress.TabIndex = 453
        Me.TextBoxCurrentPress.Text = "0"
        Me.TextBoxCurrentPress.Visible = False
        '
        'ButtonCalPoint
        '
        Me.ButtonCalPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonCalPoint.BackgroundImage = CType(resources.GetObject("ButtonCalPoint.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCalPoint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCalPoint.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalPoint.FlatAppearance.BorderSize = 0
        Me.ButtonCalPoint.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalPoint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalPoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCalPoint.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalPoint.ForeColor = System.Drawing.Color.White
        Me.ButtonCalPoint.Location = New System.Drawing.Point(18, 159)
        Me.ButtonCalPoint.Name = "ButtonCalPoint"
        Me.ButtonCalPoint.Size = New System.Drawing.Size(270, 36)
        Me.ButtonCalPoint.TabIndex = 449
        Me.ButtonCalPoint.Text = "Tomar medida punto 0"
        Me.ButtonCalPoint.UseVisualStyleBackColor = False
        '
        'Cancelar
        '
        Me.Cancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Cancelar.BackgroundImage = CType(resources.GetObject("Cancelar.BackgroundImage"), System.Drawing.Image)
        Me.Cancelar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Cancelar.FlatAppearance.BorderSize = 0
        Me.Cancelar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cancelar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancelar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancelar.ForeColor = System.Drawing.Color.White
        Me.Cancelar.Location = New System.Drawing.Point(216, 204)
        Me.Cancelar.Name = "Cancelar"
        Me.Cancelar.Size = New System.Drawing.Size(72, 31)
        Me.Cancelar.TabIndex = 447
        Me.Cancelar.Text = "Cancelar"
        Me.Cancelar.UseVisualStyleBackColor = False
        '
        'LabelBar
        '
        Me.LabelBar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBar.Location = New System.Drawing.Point(256, 128)
        Me.LabelBar.Name = "LabelBar"
        Me.LabelBar.Size = New System.Drawing.Size(29, 20)
        Me.LabelBar.TabIndex = 452
        Me.LabelBar.Text = "Bar"
        '
        'TextBoxRealPress
        '
        Me.TextBoxRealPress.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxRealPress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRealPress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRealPress.ForeColor = System.Drawing.Color.White
        Me.TextBoxRealPress.Location = New System.Drawing.Point(213, 126)
        Me.TextBoxRealPress.MaxLength = 7
        Me.TextBoxRealPress.Name = "TextBoxRealPress"
        Me.TextBoxRealPress.Size = New System.Drawing.Size(42, 23)
        Me.TextBoxRealPress.TabIndex = 451
        Me.TextBoxRealPress.Text = "0"
        '
        'LabelRealPress
        '
        Me.LabelRealPress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRealPress.Location = New System.Drawing.Point(17, 128)
        Me.LabelRealPress.Name = "LabelRealPress"
        Me.LabelRealPress.Size = New System.Drawing.Size(195, 20)
        Me.LabelRealPress.TabIndex = 450
        Me.LabelRealPress.Text = "Presion de calibracion real:"
        Me.LabelRealPress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelCurrentPress
        '
        Me.LabelCurrentPress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCurrentPress.Location = New System.Drawing.Point(10, 104)
        Me.LabelCurrentPress.Name = "LabelCurrentPress"
        Me.LabelCurrentPress.Size = New System.Drawing.Size(203, 20)
        Me.LabelCurrentPress.TabIndex = 448
        Me.LabelCurrentPress.Text = "Presion actual corregida:"
        Me.LabelCurrentPress.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelCurrentPress.Visible = False
        '
        'LabelP4
        '
        Me.LabelP4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP4.Location = New System.Drawing.Point(190, 75)
        Me.LabelP4.Name = "LabelP4"
        Me.LabelP4.Size = New System.Drawing.Size(120, 14)
        Me.LabelP4.TabIndex = 446
        Me.LabelP4.Text = "P4:"
        '
        'LabelP3
        '
        Me.LabelP3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP3.Location = New System.Drawing.Point(190, 61)
        Me.LabelP3.Name = "LabelP3"
        Me.LabelP3.Size = New System.Drawing.Size(120, 14)
        Me.LabelP3.TabIndex = 445
        Me.LabelP3.Text = "P3:"
        '
        'LabelP2
        '
        Me.LabelP2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP2.Location = New System.Drawing.Point(190, 47)
        Me.LabelP2.Name = "LabelP2"
        Me.LabelP2.Size = New System.Drawing.Size(120, 14)
        Me.LabelP2.TabIndex = 444
        Me.LabelP2.Text = "P2:"
        '
        'LabelP1
        '
        Me.LabelP1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP1.Location = New System.Drawing.Point(190, 33)
        Me.LabelP1.Name = "LabelP1"
        Me.LabelP1.Size = New System.Drawing.Size(120, 14)
        Me.LabelP1.TabIndex = 443
        Me.LabelP1.Text = "P1:"
        '
        'LabelP0
        '
        Me.LabelP0.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelP0.Location = New System.Drawing.Point(190, 19)
        Me.LabelP0.Name = "LabelP0"
        Me.LabelP0.Size = New System.Drawing.Size(120, 14)
        Me.LabelP0.TabIndex = 442
        Me.LabelP0.Text = "P0: "
        '
        'ComStat
        '
        Me.ComStat.BackColor = System.Drawing.Color.Transparent
        Me.ComStat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComStat.ForeColor = System.Drawing.Color.White
        Me.ComStat.Location = New System.Drawing.Point(9, 20)
        Me.ComStat.Name = "ComStat"
        Me.ComStat.Size = New System.Drawing.Size(175, 73)
        Me.ComStat.TabIndex = 441
        Me.ComStat.Text = "Estado"
        '
        'FrameChar
        '
        Me.FrameChar.BackColor = System.Drawing.Color.Transparent
        Me.FrameChar.BackgroundImage = CType(resources.GetObject("FrameChar.BackgroundImage"), System.Drawing.Image)
        Me.FrameChar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameChar.Controls.Add(Me.TextBoxCalDate)
        Me.FrameChar.Controls.Add(Me.LabelCalDate)
        Me.FrameChar.Controls.Add(Me.ComboCalPoints)
        Me.FrameChar.Controls.Add(Me.ComboRangeSel)
        Me.FrameChar.Controls.Add(Me.ComboSensorSel)
        Me.FrameChar.Controls.Add(Me.LabelCalPoints)
        Me.FrameChar.Controls.Add(Me.LabelRange)
        Me.FrameChar.Controls.Add(Me.LabelSensorSel)
        Me.FrameChar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameChar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameChar.ForeColor = System.Drawing.Color.White
        Me.FrameChar.Location = New System.Drawing.Point(11, 31)
        Me.FrameChar.Name = "FrameChar"
        Me.FrameChar.Size = New System.Drawing.Size(306, 117)
        Me.FrameChar.TabIndex = 63
        Me.FrameChar.TabStop = False
        Me.FrameChar.Text = "Parametros de calibracion"
        '
        'TextBoxCalDate
        '
        Me.TextBoxCalDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxCalDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCalDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCalDate.ForeColor = System.Drawing.Color.White
        Me.TextBoxCalDate.Location = New System.Drawing.Point(181, 85)
        Me.TextBoxCalDate.MaxLength = 5
        Me.TextBoxCalDate.Name = "TextBoxCalDate"
        Me.TextBoxCalDate.ReadOnly = True
        Me.TextBoxCalDate.Size = New System.Drawing.Size(115, 23)
        Me.TextBoxCalDate.TabIndex = 13
        '
        'LabelCalDate
        '
        Me.LabelCalDate.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalDate.Location = New System.Drawing.Point(9, 88)
        Me.LabelCalDate.Name = "LabelCalDate"
        Me.LabelCalDate.Size = New System.Drawing.Size(166, 20)
        Me.LabelCalDate.TabIndex = 10
        Me.LabelCalDate.Text = "Fecha ultima calibracion:"
        Me.LabelCalDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboCalPoints
        '
        Me.ComboCalPoints.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboCalPoints.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCalPoints.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboCalPoints.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCalPoints.ForeColor = System.Drawing.Color.White
        Me.ComboCalPoints.FormattingEnabled = True
        Me.ComboCalPoints.Location = New System.Drawing.Point(181, 62)
        Me.ComboCalPoints.Name = "ComboCalPoints"
        Me.ComboCalPoints.Size = New System.Drawing.Size(70, 23)
        Me.ComboCalPoints.TabIndex = 9
        '
        'ComboRangeSel
        '
        Me.ComboRangeSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboRangeSel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRangeSel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboRangeSel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRangeSel.ForeColor = System.Drawing.Color.White
        Me.ComboRangeSel.FormattingEnabled = True
        Me.ComboRangeSel.Location = New System.Drawing.Point(181, 39)
        Me.ComboRangeSel.Name = "ComboRangeSel"
        Me.ComboRangeSel.Size = New System.Drawing.Size(70, 23)
        Me.ComboRangeSel.TabIndex = 8
        '
        'ComboSensorSel
        '
        Me.ComboSensorSel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboSensorSel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSensorSel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboSensorSel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSensorSel.ForeColor = System.Drawing.Color.White
        Me.ComboSensorSel.FormattingEnabled = True
        Me.ComboSensorSel.Location = New System.Drawing.Point(181, 16)
        Me.ComboSensorSel.Name = "ComboSensorSel"
        Me.ComboSensorSel.Size = New System.Drawing.Size(70, 23)
        Me.ComboSensorSel.TabIndex = 7
        '
        'LabelCalPoints
        '
        Me.LabelCalPoints.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalPoints.Location = New System.Drawing.Point(6, 65)
        Me.LabelCalPoints.Name = "LabelCalPoints"
        Me.LabelCalPoints.Size = New System.Drawing.Size(169, 20)
        Me.LabelCalPoints.TabIndex = 4
        Me.LabelCalPoints.Text = "Puntos de calibracion:"
        Me.LabelCalPoints.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRange
        '
        Me.LabelRange.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRange.Location = New System.Drawing.Point(6, 42)
        Me.LabelRange.Name = "LabelRange"
        Me.LabelRange.Size = New System.Drawing.Size(169, 20)
        Me.LabelRange.TabIndex = 3
        Me.LabelRange.Text = "Rango de la sonda:"
        Me.LabelRange.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelSensorSel
        '
        Me.LabelSensorSel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSensorSel.Location = New System.Drawing.Point(12, 19)
        Me.LabelSensorSel.Name = "LabelSensorSel"
        Me.LabelSensorSel.Size = New System.Drawing.Size(163, 20)
        Me.LabelSensorSel.TabIndex = 2
        Me.LabelSensorSel.Text = "Sonda a calibrar:"
        Me.LabelSensorSel.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(328, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Location = New System.Drawing.Point(29, 3)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(271, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Calibracion sondas de presion"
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
        Me.BtnCerrar.ForeColor = System.Drawing.Color.Transparent
        Me.BtnCerrar.Image = CType(resources.GetObject("BtnCerrar.Image"), System.Drawing.Image)
        Me.BtnCerrar.Location = New System.Drawing.Point(303, 1)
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
        'PressCal
        '
        Me.AcceptButton = Me.ButQuit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(330, 450)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PressCal"
        Me.ShowInTaskbar = False
        Me.Text = "Clave de acceso"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.FrameCalProccess.ResumeLayout(False)
        Me.FrameCalProccess.PerformLayout()
        Me.FrameChar.ResumeLayout(False)
        Me.FrameChar.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButQuit As System.Windows.Forms.Button
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents FrameChar As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCalPoints As System.Windows.Forms.Label
    Friend WithEvents LabelRange As System.Windows.Forms.Label
    Friend WithEvents LabelSensorSel As System.Windows.Forms.Label
    Friend WithEvents ComboSensorSel As System.Windows.Forms.ComboBox
    Friend WithEvents FrameCalProccess As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboCalPoints As ComboBox
    Friend WithEvents ComboRangeSel As ComboBox
    Friend WithEvents LabelCalDate As Label
    Friend WithEvents TextBoxCalDate As TextBox
    Friend WithEvents ComStat As Label
    Friend WithEvents LabelP4 As Label
    Friend WithEvents LabelP3 As Label
    Friend WithEvents LabelP2 As Label
    Friend WithEvents LabelP1 As Label
    Friend WithEvents LabelP0 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxCurrentPress As TextBox
    Friend WithEvents ButtonCalPoint As Button
    Friend WithEvents Cancelar As Button
    Friend WithEvents LabelBar As Label
    Friend WithEvents TextBoxRealPress As TextBox
    Friend WithEvents LabelRealPress As Label
    Friend WithEvents LabelCurrentPress As Label
    Friend WithEvents ButtonDelete As Button
End Class
End Namespace
