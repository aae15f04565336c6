Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableWiz
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TableWiz))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.GroupNotice = New System.Windows.Forms.GroupBox()
        Me.LabelNotice = New System.Windows.Forms.Label()
        Me.Labelmmh = New System.Windows.Forms.Label()
        Me.hBox = New System.Windows.Forms.TextBox()
        Me.Labelh = New System.Windows.Forms.Label()
        Me.LabelPendiente = New System.Windows.Forms.Label()
        Me.LabelS = New System.Windows.Forms.Label()
        Me.PictureBoxRectangular = New System.Windows.Forms.PictureBox()
        Me.Labeln = New System.Windows.Forms.Label()
        Me.SBox = New System.Windows.Forms.TextBox()
        Me.PictureBoxTrapezoidal = New System.Windows.Forms.PictureBox()
        Me.PictureBoxCircular = New System.Windows.Forms.PictureBox()
        Me.nBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Labelmmb = New System.Windows.Forms.Label()
        Me.ComboBoxSeccion = New System.Windows.Forms.ComboBox()
        Me.ComboBoxRugosidad = New System.Windows.Forms.ComboBox()
        Me.LabelSeccion = New System.Windows.Forms.Label()
        Me.LabelRugosidad = New System.Windows.Forms.Label()
        Me.zBox = New System.Windows.Forms.TextBox()
        Me.bBox = New System.Windows.Forms.TextBox()
        Me.DBox = New System.Windows.Forms.TextBox()
        Me.Labelz = New System.Windows.Forms.Label()
        Me.LabelD = New System.Windows.Forms.Label()
        Me.LabelmmD = New System.Windows.Forms.Label()
        Me.Labelb = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.GroupNotice.SuspendLayout()
        CType(Me.PictureBoxRectangular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTrapezoidal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCircular, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.OKButton.Location = New System.Drawing.Point(73, 406)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 29)
        Me.OKButton.TabIndex = 6
        Me.OKButton.Text = "Generar tabla"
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
        Me.CancelarButton.Location = New System.Drawing.Point(203, 406)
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
        Me.PanelContenedorFormulario.Controls.Add(Me.GroupNotice)
        Me.PanelContenedorFormulario.Controls.Add(Me.Labelmmh)
        Me.PanelContenedorFormulario.Controls.Add(Me.hBox)
        Me.PanelContenedorFormulario.Controls.Add(Me.Labelh)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelPendiente)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelS)
        Me.PanelContenedorFormulario.Controls.Add(Me.PictureBoxRectangular)
        Me.PanelContenedorFormulario.Controls.Add(Me.Labeln)
        Me.PanelContenedorFormulario.Controls.Add(Me.SBox)
        Me.PanelContenedorFormulario.Controls.Add(Me.PictureBoxTrapezoidal)
        Me.PanelContenedorFormulario.Controls.Add(Me.PictureBoxCircular)
        Me.PanelContenedorFormulario.Controls.Add(Me.nBox)
        Me.PanelContenedorFormulario.Controls.Add(Me.PictureBox1)
        Me.PanelContenedorFormulario.Controls.Add(Me.Labelmmb)
        Me.PanelContenedorFormulario.Controls.Add(Me.ComboBoxSeccion)
        Me.PanelContenedorFormulario.Controls.Add(Me.ComboBoxRugosidad)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelSeccion)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelRugosidad)
        Me.PanelContenedorFormulario.Controls.Add(Me.zBox)
        Me.PanelContenedorFormulario.Controls.Add(Me.bBox)
        Me.PanelContenedorFormulario.Controls.Add(Me.DBox)
        Me.PanelContenedorFormulario.Controls.Add(Me.Labelz)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelD)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelmmD)
        Me.PanelContenedorFormulario.Controls.Add(Me.Labelb)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(373, 450)
        Me.PanelContenedorFormulario.TabIndex = 13
        '
        'GroupNotice
        '
        Me.GroupNotice.BackColor = System.Drawing.Color.Transparent
        Me.GroupNotice.BackgroundImage = CType(resources.GetObject("GroupNotice.BackgroundImage"), System.Drawing.Image)
        Me.GroupNotice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupNotice.Controls.Add(Me.LabelNotice)
        Me.GroupNotice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupNotice.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupNotice.ForeColor = System.Drawing.Color.White
        Me.GroupNotice.Location = New System.Drawing.Point(11, 306)
        Me.GroupNotice.Name = "GroupNotice"
        Me.GroupNotice.Size = New System.Drawing.Size(349, 82)
        Me.GroupNotice.TabIndex = 128
        Me.GroupNotice.TabStop = False
        Me.GroupNotice.Text = "Nota"
        '
        'LabelNotice
        '
        Me.LabelNotice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNotice.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelNotice.Location = New System.Drawing.Point(6, 19)
        Me.LabelNotice.Name = "LabelNotice"
        Me.LabelNotice.Size = New System.Drawing.Size(337, 51)
        Me.LabelNotice.TabIndex = 125
        Me.LabelNotice.Text = "Este asistente generara una tabla de para 32 valores de altura entre 0 y ""h""."
        '
        'Labelmmh
        '
        Me.Labelmmh.AutoSize = True
        Me.Labelmmh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmmh.ForeColor = System.Drawing.Color.White
        Me.Labelmmh.Location = New System.Drawing.Point(314, 171)
        Me.Labelmmh.Name = "Labelmmh"
        Me.Labelmmh.Size = New System.Drawing.Size(18, 15)
        Me.Labelmmh.TabIndex = 127
        Me.Labelmmh.Text = "m"
        '
        'hBox
        '
        Me.hBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.hBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hBox.ForeColor = System.Drawing.Color.White
        Me.hBox.Location = New System.Drawing.Point(249, 167)
        Me.hBox.MaxLength = 16
        Me.hBox.Name = "hBox"
        Me.hBox.Size = New System.Drawing.Size(63, 23)
        Me.hBox.TabIndex = 126
        Me.hBox.Text = "0"
        '
        'Labelh
        '
        Me.Labelh.AutoSize = True
        Me.Labelh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelh.ForeColor = System.Drawing.Color.White
        Me.Labelh.Location = New System.Drawing.Point(230, 171)
        Me.Labelh.Name = "Labelh"
        Me.Labelh.Size = New System.Drawing.Size(17, 15)
        Me.Labelh.TabIndex = 125
        Me.Labelh.Text = "h:"
        Me.Labelh.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPendiente
        '
        Me.LabelPendiente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPendiente.ForeColor = System.Drawing.Color.White
        Me.LabelPendiente.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelPendiente.Location = New System.Drawing.Point(40, 201)
        Me.LabelPendiente.Name = "LabelPendiente"
        Me.LabelPendiente.Size = New System.Drawing.Size(72, 15)
        Me.LabelPendiente.TabIndex = 124
        Me.LabelPendiente.Text = "Pendiente:"
        '
        'LabelS
        '
        Me.LabelS.AutoSize = True
        Me.LabelS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS.ForeColor = System.Drawing.Color.White
        Me.LabelS.Location = New System.Drawing.Point(231, 246)
        Me.LabelS.Name = "LabelS"
        Me.LabelS.Size = New System.Drawing.Size(16, 15)
        Me.LabelS.TabIndex = 122
        Me.LabelS.Text = "S:"
        Me.LabelS.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBoxRectangular
        '
        Me.PictureBoxRectangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxRectangular.Image = CType(resources.GetObject("PictureBoxRectangular.Image"), System.Drawing.Image)
        Me.PictureBoxRectangular.Location = New System.Drawing.Point(37, 66)
        Me.PictureBoxRectangular.Name = "PictureBoxRectangular"
        Me.PictureBoxRectangular.Size = New System.Drawing.Size(160, 130)
        Me.PictureBoxRectangular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxRectangular.TabIndex = 106
        Me.PictureBoxRectangular.TabStop = False
        Me.PictureBoxRectangular.Visible = False
        '
        'Labeln
        '
        Me.Labeln.AutoSize = True
        Me.Labeln.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeln.ForeColor = System.Drawing.Color.White
        Me.Labeln.Location = New System.Drawing.Point(230, 70)
        Me.Labeln.Name = "Labeln"
        Me.Labeln.Size = New System.Drawing.Size(17, 15)
        Me.Labeln.TabIndex = 118
        Me.Labeln.Text = "n:"
        Me.Labeln.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SBox
        '
        Me.SBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.SBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SBox.ForeColor = System.Drawing.Color.White
        Me.SBox.Location = New System.Drawing.Point(249, 242)
        Me.SBox.MaxLength = 16
        Me.SBox.Name = "SBox"
        Me.SBox.Size = New System.Drawing.Size(63, 23)
        Me.SBox.TabIndex = 123
        Me.SBox.Text = "0"
        '
        'PictureBoxTrapezoidal
        '
        Me.PictureBoxTrapezoidal.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxTrapezoidal.Image = CType(resources.GetObject("PictureBoxTrapezoidal.Image"), System.Drawing.Image)
        Me.PictureBoxTrapezoidal.Location = New System.Drawing.Point(30, 68)
        Me.PictureBoxTrapezoidal.Name = "PictureBoxTrapezoidal"
        Me.PictureBoxTrapezoidal.Size = New System.Drawing.Size(174, 128)
        Me.PictureBoxTrapezoidal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxTrapezoidal.TabIndex = 107
        Me.PictureBoxTrapezoidal.TabStop = False
        Me.PictureBoxTrapezoidal.Visible = False
        '
        'PictureBoxCircular
        '
        Me.PictureBoxCircular.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxCircular.Image = CType(resources.GetObject("PictureBoxCircular.Image"), System.Drawing.Image)
        Me.PictureBoxCircular.Location = New System.Drawing.Point(39, 71)
        Me.PictureBoxCircular.Name = "PictureBoxCircular"
        Me.PictureBoxCircular.Size = New System.Drawing.Size(158, 99)
        Me.PictureBoxCircular.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxCircular.TabIndex = 108
        Me.PictureBoxCircular.TabStop = False
        Me.PictureBoxCircular.Visible = False
        '
        'nBox
        '
        Me.nBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.nBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nBox.ForeColor = System.Drawing.Color.White
        Me.nBox.Location = New System.Drawing.Point(249, 66)
        Me.nBox.MaxLength = 16
        Me.nBox.Name = "nBox"
        Me.nBox.Size = New System.Drawing.Size(63, 23)
        Me.nBox.TabIndex = 119
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(43, 219)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(149, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 121
        Me.PictureBox1.TabStop = False
        '
        'Labelmmb
        '
        Me.Labelmmb.AutoSize = True
        Me.Labelmmb.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelmmb.ForeColor = System.Drawing.Color.White
        Me.Labelmmb.Location = New System.Drawing.Point(314, 127)
        Me.Labelmmb.Name = "Labelmmb"
        Me.Labelmmb.Size = New System.Drawing.Size(18, 15)
        Me.Labelmmb.TabIndex = 120
        Me.Labelmmb.Text = "m"
        '
        'ComboBoxSeccion
        '
        Me.ComboBoxSeccion.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxSeccion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSeccion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxSeccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSeccion.ForeColor = System.Drawing.Color.White
        Me.ComboBoxSeccion.FormattingEnabled = True
        Me.ComboBoxSeccion.Location = New System.Drawing.Point(69, 37)
        Me.ComboBoxSeccion.Name = "ComboBoxSeccion"
        Me.ComboBoxSeccion.Size = New System.Drawing.Size(95, 23)
        Me.ComboBoxSeccion.TabIndex = 104
        '
        'ComboBoxRugosidad
        '
        Me.ComboBoxRugosidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxRugosidad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRugosidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxRugosidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxRugosidad.ForeColor = System.Drawing.Color.White
        Me.ComboBoxRugosidad.FormattingEnabled = True
        Me.ComboBoxRugosidad.Location = New System.Drawing.Point(249, 37)
        Me.ComboBoxRugosidad.Name = "ComboBoxRugosidad"
        Me.ComboBoxRugosidad.Size = New System.Drawing.Size(79, 23)
        Me.ComboBoxRugosidad.TabIndex = 116
        '
        'LabelSeccion
        '
        Me.LabelSeccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSeccion.ForeColor = System.Drawing.Color.White
        Me.LabelSeccion.Location = New System.Drawing.Point(-4, 40)
        Me.LabelSeccion.Name = "LabelSeccion"
        Me.LabelSeccion.Size = New System.Drawing.Size(72, 15)
        Me.LabelSeccion.TabIndex = 105
        Me.LabelSeccion.Text = "Sección:"
        Me.LabelSeccion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRugosidad
        '
        Me.LabelRugosidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRugosidad.ForeColor = System.Drawing.Color.White
        Me.LabelRugosidad.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelRugosidad.Location = New System.Drawing.Point(176, 40)
        Me.LabelRugosidad.Name = "LabelRugosidad"
        Me.LabelRugosidad.Size = New System.Drawing.Size(72, 15)
        Me.LabelRugosidad.TabIndex = 117
        Me.LabelRugosidad.Text = "Rugosidad:"
        Me.LabelRugosidad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'zBox
        '
        Me.zBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.zBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.zBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zBox.ForeColor = System.Drawing.Color.White
        Me.zBox.Location = New System.Drawing.Point(249, 145)
        Me.zBox.MaxLength = 16
        Me.zBox.Name = "zBox"
        Me.zBox.Size = New System.Drawing.Size(63, 23)
        Me.zBox.TabIndex = 114
        Me.zBox.Text = "0"
        '
        'bBox
        '
        Me.bBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.bBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bBox.ForeColor = System.Drawing.Color.White
        Me.bBox.Location = New System.Drawing.Point(249, 123)
        Me.bBox.MaxLength = 16
        Me.bBox.Name = "bBox"
        Me.bBox.Size = New System.Drawing.Size(63, 23)
        Me.bBox.TabIndex = 112
        Me.bBox.Text = "0"
        '
        'DBox
        '
        Me.DBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBox.ForeColor = System.Drawing.Color.White
        Me.DBox.Location = New System.Drawing.Point(249, 103)
        Me.DBox.MaxLength = 16
        Me.DBox.Name = "DBox"
        Me.DBox.Size = New System.Drawing.Size(63, 23)
        Me.DBox.TabIndex = 110
        Me.DBox.Text = "0"
        '
        'Labelz
        '
        Me.Labelz.AutoSize = True
        Me.Labelz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelz.ForeColor = System.Drawing.Color.White
        Me.Labelz.Location = New System.Drawing.Point(232, 149)
        Me.Labelz.Name = "Labelz"
        Me.Labelz.Size = New System.Drawing.Size(15, 15)
        Me.Labelz.TabIndex = 113
        Me.Labelz.Text = "z:"
        Me.Labelz.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelD
        '
        Me.LabelD.AutoSize = True
        Me.LabelD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelD.ForeColor = System.Drawing.Color.White
        Me.LabelD.Location = New System.Drawing.Point(229, 107)
        Me.LabelD.Name = "LabelD"
        Me.LabelD.Size = New System.Drawing.Size(18, 15)
        Me.LabelD.TabIndex = 109
        Me.LabelD.Text = "D:"
        Me.LabelD.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelmmD
        '
        Me.LabelmmD.AutoSize = True
        Me.LabelmmD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelmmD.ForeColor = System.Drawing.Color.White
        Me.LabelmmD.Location = New System.Drawing.Point(314, 107)
        Me.LabelmmD.Name = "LabelmmD"
        Me.LabelmmD.Size = New System.Drawing.Size(18, 15)
        Me.LabelmmD.TabIndex = 115
        Me.LabelmmD.Text = "m"
        '
        'Labelb
        '
        Me.Labelb.AutoSize = True
        Me.Labelb.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelb.ForeColor = System.Drawing.Color.White
        Me.Labelb.Location = New System.Drawing.Point(230, 127)
        Me.Labelb.Name = "Labelb"
        Me.Labelb.Size = New System.Drawing.Size(17, 15)
        Me.Labelb.TabIndex = 111
        Me.Labelb.Text = "b:"
        Me.Labelb.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(371, 25)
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
        Me.TituloVentana.Text = "Asistente Manning"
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
        '
        'TableWiz
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CancelarButton
        Me.ClientSize = New System.Drawing.Size(373, 450)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TableWiz"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asistente Manning"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.PanelContenedorFormulario.PerformLayout()
        Me.GroupNotice.ResumeLayout(False)
        CType(Me.PictureBoxRectangular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTrapezoidal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCircular, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LabelPendiente As System.Windows.Forms.Label
    Friend WithEvents LabelS As System.Windows.Forms.Label
    Public WithEvents PictureBoxRectangular As System.Windows.Forms.PictureBox
    Friend WithEvents Labeln As System.Windows.Forms.Label
    Friend WithEvents SBox As System.Windows.Forms.TextBox
    Public WithEvents PictureBoxTrapezoidal As System.Windows.Forms.PictureBox
    Public WithEvents PictureBoxCircular As System.Windows.Forms.PictureBox
    Friend WithEvents nBox As System.Windows.Forms.TextBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Labelmmb As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSeccion As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRugosidad As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSeccion As System.Windows.Forms.Label
    Friend WithEvents LabelRugosidad As System.Windows.Forms.Label
    Friend WithEvents zBox As System.Windows.Forms.TextBox
    Friend WithEvents bBox As System.Windows.Forms.TextBox
    Friend WithEvents DBox As System.Windows.Forms.TextBox
    Friend WithEvents Labelz As System.Windows.Forms.Label
    Friend WithEvents LabelD As System.Windows.Forms.Label
    Friend WithEvents LabelmmD As System.Windows.Forms.Label
    Friend WithEvents Labelb As System.Windows.Forms.Label
    Friend WithEvents hBox As System.Windows.Forms.TextBox
    Friend WithEvents Labelh As System.Windows.Forms.Label
    Friend WithEvents Labelmmh As System.Windows.Forms.Label
    Friend WithEvents GroupNotice As System.Windows.Forms.GroupBox
    Friend WithEvents LabelNotice As System.Windows.Forms.Label
End Class
End Namespace
