Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TableWizDordera
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TableWizDordera))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.GroupBoxDordera = New System.Windows.Forms.GroupBox()
        Me.LabelMuroFuidWing = New System.Windows.Forms.Label()
        Me.LabelMuroConEsquinasEnCorteYPlato = New System.Windows.Forms.Label()
        Me.LabelMuroConEsquinasEnDiagonal = New System.Windows.Forms.Label()
        Me.LabelMuroConEsquinasEnCorte = New System.Windows.Forms.Label()
        Me.LabelMuroConPicoRedondeado = New System.Windows.Forms.Label()
        Me.LabelMuroEnPico = New System.Windows.Forms.Label()
        Me.LabelMuroRedondeado = New System.Windows.Forms.Label()
        Me.LabelMuroCuadrado = New System.Windows.Forms.Label()
        Me.PictureBoxFludWing = New System.Windows.Forms.PictureBox()
        Me.PictureBoxEnCorteYPlato = New System.Windows.Forms.PictureBox()
        Me.PictureBoxEsquinasEnDiagonal = New System.Windows.Forms.PictureBox()
        Me.PictureBoxEsquinasEnCorte = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPicoRedondeado = New System.Windows.Forms.PictureBox()
        Me.PictureBoxEnPico = New System.Windows.Forms.PictureBox()
        Me.PictureBoxRedondeado = New System.Windows.Forms.PictureBox()
        Me.PictureBoxCuadrado = New System.Windows.Forms.PictureBox()
        Me.GroupBoxDimension = New System.Windows.Forms.GroupBox()
        Me.TextBoxCDordera = New System.Windows.Forms.TextBox()
        Me.LabelCDordera = New System.Windows.Forms.Label()
        Me.TextBoxAnchoMuro = New System.Windows.Forms.TextBox()
        Me.LabelAnchoMuro = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxMaxH = New System.Windows.Forms.TextBox()
        Me.LabelMaxH = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxAltMuro = New System.Windows.Forms.TextBox()
        Me.LabelAltMuro = New System.Windows.Forms.Label()
        Me.Labelm = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupNotice = New System.Windows.Forms.GroupBox()
        Me.LabelNotice = New System.Windows.Forms.Label()
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.GroupBoxDordera.SuspendLayout()
        CType(Me.PictureBoxFludWing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEnCorteYPlato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEsquinasEnDiagonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEsquinasEnCorte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPicoRedondeado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxEnPico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRedondeado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCuadrado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDimension.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.GroupNotice.SuspendLayout()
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
        Me.OKButton.Location = New System.Drawing.Point(139, 505)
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
        Me.CancelarButton.Location = New System.Drawing.Point(269, 505)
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
        Me.PanelContenedorFormulario.Controls.Add(Me.GroupBoxDordera)
        Me.PanelContenedorFormulario.Controls.Add(Me.GroupBoxDimension)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(500, 550)
        Me.PanelContenedorFormulario.TabIndex = 13
        '
        'GroupBoxDordera
        '
        Me.GroupBoxDordera.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDordera.BackgroundImage = CType(resources.GetObject("GroupBoxDordera.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDordera.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroFuidWing)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroConEsquinasEnCorteYPlato)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroConEsquinasEnDiagonal)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroConEsquinasEnCorte)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroConPicoRedondeado)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroEnPico)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroRedondeado)
        Me.GroupBoxDordera.Controls.Add(Me.LabelMuroCuadrado)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxFludWing)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxEnCorteYPlato)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxEsquinasEnDiagonal)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxEsquinasEnCorte)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxPicoRedondeado)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxEnPico)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxRedondeado)
        Me.GroupBoxDordera.Controls.Add(Me.PictureBoxCuadrado)
        Me.GroupBoxDordera.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxDordera.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDordera.ForeColor = System.Drawing.Color.White
        Me.GroupBoxDordera.Location = New System.Drawing.Point(11, 31)
        Me.GroupBoxDordera.Name = "GroupBoxDordera"
        Me.GroupBoxDordera.Size = New System.Drawing.Size(476, 292)
        Me.GroupBoxDordera.TabIndex = 129
        Me.GroupBoxDordera.TabStop = False
        Me.GroupBoxDordera.Text = "Coeficiente de Dordera - Seccion del muro"
        '
        'LabelMuroFuidWing
        '
        Me.LabelMuroFuidWing.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroFuidWing.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroFuidWing.Location = New System.Drawing.Point(347, 257)
        Me.LabelMuroFuidWing.Name = "LabelMuroFuidWing"
        Me.LabelMuroFuidWing.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroFuidWing.TabIndex = 168
        Me.LabelMuroFuidWing.Text = "FluidWing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.75-0.85"
        '
        'LabelMuroConEsquinasEnCorteYPlato
        '
        Me.LabelMuroConEsquinasEnCorteYPlato.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroConEsquinasEnCorteYPlato.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroConEsquinasEnCorteYPlato.Location = New System.Drawing.Point(241, 257)
        Me.LabelMuroConEsquinasEnCorteYPlato.Name = "LabelMuroConEsquinasEnCorteYPlato"
        Me.LabelMuroConEsquinasEnCorteYPlato.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroConEsquinasEnCorteYPlato.TabIndex = 167
        Me.LabelMuroConEsquinasEnCorteYPlato.Text = "Esquina en corte y plato u=0.62"
        '
        'LabelMuroConEsquinasEnDiagonal
        '
        Me.LabelMuroConEsquinasEnDiagonal.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroConEsquinasEnDiagonal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroConEsquinasEnDiagonal.Location = New System.Drawing.Point(135, 257)
        Me.LabelMuroConEsquinasEnDiagonal.Name = "LabelMuroConEsquinasEnDiagonal"
        Me.LabelMuroConEsquinasEnDiagonal.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroConEsquinasEnDiagonal.TabIndex = 166
        Me.LabelMuroConEsquinasEnDiagonal.Text = "Esquina en diagon." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.62-0.64"
        '
        'LabelMuroConEsquinasEnCorte
        '
        Me.LabelMuroConEsquinasEnCorte.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroConEsquinasEnCorte.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroConEsquinasEnCorte.Location = New System.Drawing.Point(29, 257)
        Me.LabelMuroConEsquinasEnCorte.Name = "LabelMuroConEsquinasEnCorte"
        Me.LabelMuroConEsquinasEnCorte.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroConEsquinasEnCorte.TabIndex = 165
        Me.LabelMuroConEsquinasEnCorte.Text = "Esquinas en corte" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.50-0.55"
        '
        'LabelMuroConPicoRedondeado
        '
        Me.LabelMuroConPicoRedondeado.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroConPicoRedondeado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroConPicoRedondeado.Location = New System.Drawing.Point(347, 123)
        Me.LabelMuroConPicoRedondeado.Name = "LabelMuroConPicoRedondeado"
        Me.LabelMuroConPicoRedondeado.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroConPicoRedondeado.TabIndex = 164
        Me.LabelMuroConPicoRedondeado.Text = "Pico redondeado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.79"
        '
        'LabelMuroEnPico
        '
        Me.LabelMuroEnPico.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroEnPico.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroEnPico.Location = New System.Drawing.Point(241, 123)
        Me.LabelMuroEnPico.Name = "LabelMuroEnPico"
        Me.LabelMuroEnPico.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroEnPico.TabIndex = 163
        Me.LabelMuroEnPico.Text = "En pico" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.62"
        '
        'LabelMuroRedondeado
        '
        Me.LabelMuroRedondeado.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroRedondeado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroRedondeado.Location = New System.Drawing.Point(135, 123)
        Me.LabelMuroRedondeado.Name = "LabelMuroRedondeado"
        Me.LabelMuroRedondeado.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroRedondeado.TabIndex = 162
        Me.LabelMuroRedondeado.Text = "Redondeado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.75"
        '
        'LabelMuroCuadrado
        '
        Me.LabelMuroCuadrado.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMuroCuadrado.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelMuroCuadrado.Location = New System.Drawing.Point(29, 123)
        Me.LabelMuroCuadrado.Name = "LabelMuroCuadrado"
        Me.LabelMuroCuadrado.Size = New System.Drawing.Size(100, 27)
        Me.LabelMuroCuadrado.TabIndex = 161
        Me.LabelMuroCuadrado.Text = "Cuadrado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u=0.49-0.51"
        '
        'PictureBoxFludWing
        '
        Me.PictureBoxFludWing.Image = My.Resources.Resources.Muro_tipo_FluidWing
        Me.PictureBoxFludWing.Location = New System.Drawing.Point(347, 156)
        Me.PictureBoxFludWing.Name = "PictureBoxFludWing"
        Me.PictureBoxFludWing.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxFludWing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxFludWing.TabIndex = 160
        Me.PictureBoxFludWing.TabStop = False
        '
        'PictureBoxEnCorteYPlato
        '
        Me.PictureBoxEnCorteYPlato.Image = My.Resources.Resources.Muro_con_esquina_en_corte_y_plato
        Me.PictureBoxEnCorteYPlato.Location = New System.Drawing.Point(241, 156)
        Me.PictureBoxEnCorteYPlato.Name = "PictureBoxEnCorteYPlato"
        Me.PictureBoxEnCorteYPlato.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxEnCorteYPlato.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxEnCorteYPlato.TabIndex = 159
        Me.PictureBoxEnCorteYPlato.TabStop = False
        '
        'PictureBoxEsquinasEnDiagonal
        '
        Me.PictureBoxEsquinasEnDiagonal.Image = My.Resources.Resources.Muro_con_esquinas_en_diagonal
        Me.PictureBoxEsquinasEnDiagonal.Location = New System.Drawing.Point(135, 156)
        Me.PictureBoxEsquinasEnDiagonal.Name = "PictureBoxEsquinasEnDiagonal"
        Me.PictureBoxEsquinasEnDiagonal.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxEsquinasEnDiagonal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxEsquinasEnDiagonal.TabIndex = 158
        Me.PictureBoxEsquinasEnDiagonal.TabStop = False
        '
        'PictureBoxEsquinasEnCorte
        '
        Me.PictureBoxEsquinasEnCorte.Image = My.Resources.Resources.Muro_con_esquinas_en_corte
        Me.PictureBoxEsquinasEnCorte.Location = New System.Drawing.Point(29, 156)
        Me.PictureBoxEsquinasEnCorte.Name = "PictureBoxEsquinasEnCorte"
        Me.PictureBoxEsquinasEnCorte.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxEsquinasEnCorte.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxEsquinasEnCorte.TabIndex = 157
        Me.PictureBoxEsquinasEnCorte.TabStop = False
        '
        'PictureBoxPicoRedondeado
        '
        Me.PictureBoxPicoRedondeado.Image = My.Resources.Resources.Muro_con_pico_redondeado
        Me.PictureBoxPicoRedondeado.Location = New System.Drawing.Point(347, 22)
        Me.PictureBoxPicoRedondeado.Name = "PictureBoxPicoRedondeado"
        Me.PictureBoxPicoRedondeado.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxPicoRedondeado.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPicoRedondeado.TabIndex = 156
        Me.PictureBoxPicoRedondeado.TabStop = False
        '
        'PictureBoxEnPico
        '
        Me.PictureBoxEnPico.Image = My.Resources.Resources.Muro_en_pico
        Me.PictureBoxEnPico.Location = New System.Drawing.Point(241, 22)
        Me.PictureBoxEnPico.Name = "PictureBoxEnPico"
        Me.PictureBoxEnPico.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxEnPico.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxEnPico.TabIndex = 155
        Me.PictureBoxEnPico.TabStop = False
        '
        'PictureBoxRedondeado
        '
        Me.PictureBoxRedondeado.Image = My.Resources.Resources.Muro_redondeado
        Me.PictureBoxRedondeado.Location = New System.Drawing.Point(135, 22)
        Me.PictureBoxRedondeado.Name = "PictureBoxRedondeado"
        Me.PictureBoxRedondeado.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxRedondeado.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxRedondeado.TabIndex = 154
        Me.PictureBoxRedondeado.TabStop = False
        '
        'PictureBoxCuadrado
        '
        Me.PictureBoxCuadrado.Image = My.Resources.Resources.Muro_cuadrado
        Me.PictureBoxCuadrado.Location = New System.Drawing.Point(29, 22)
        Me.PictureBoxCuadrado.Name = "PictureBoxCuadrado"
        Me.PictureBoxCuadrado.Size = New System.Drawing.Size(100, 100)
        Me.PictureBoxCuadrado.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxCuadrado.TabIndex = 153
        Me.PictureBoxCuadrado.TabStop = False
        '
        'GroupBoxDimension
        '
        Me.GroupBoxDimension.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDimension.BackgroundImage = CType(resources.GetObject("GroupBoxDimension.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDimension.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxDimension.Controls.Add(Me.TextBoxCDordera)
        Me.GroupBoxDimension.Controls.Add(Me.LabelCDordera)
        Me.GroupBoxDimension.Controls.Add(Me.TextBoxAnchoMuro)
        Me.GroupBoxDimension.Controls.Add(Me.LabelAnchoMuro)
        Me.GroupBoxDimension.Controls.Add(Me.Label4)
        Me.GroupBoxDimension.Controls.Add(Me.TextBoxMaxH)
        Me.GroupBoxDimension.Controls.Add(Me.LabelMaxH)
        Me.GroupBoxDimension.Controls.Add(Me.Label2)
        Me.GroupBoxDimension.Controls.Add(Me.TextBoxAltMuro)
        Me.GroupBoxDimension.Controls.Add(Me.LabelAltMuro)
        Me.GroupBoxDimension.Controls.Add(Me.Labelm)
        Me.GroupBoxDimension.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxDimension.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDimension.ForeColor = System.Drawing.Color.White
        Me.GroupBoxDimension.Location = New System.Drawing.Point(11, 329)
        Me.GroupBoxDimension.Name = "GroupBoxDimension"
        Me.GroupBoxDimension.Size = New System.Drawing.Size(476, 71)
        Me.GroupBoxDimension.TabIndex = 128
        Me.GroupBoxDimension.TabStop = False
        Me.GroupBoxDimension.Text = "Caracteristicas del muro"
        '
        'TextBoxCDordera
        '
        Me.TextBoxCDordera.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxCDordera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxCDordera.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCDordera.ForeColor = System.Drawing.Color.White
        Me.TextBoxCDordera.Location = New System.Drawing.Point(106, 15)
        Me.TextBoxCDordera.MaxLength = 16
        Me.TextBoxCDordera.Name = "TextBoxCDordera"
        Me.TextBoxCDordera.Size = New System.Drawing.Size(63, 23)
        Me.TextBoxCDordera.TabIndex = 126
        Me.TextBoxCDordera.Text = "0"
        '
        'LabelCDordera
        '
        Me.LabelCDordera.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCDordera.Location = New System.Drawing.Point(9, 19)
        Me.LabelCDordera.Name = "LabelCDordera"
        Me.LabelCDordera.Size = New System.Drawing.Size(95, 15)
        Me.LabelCDordera.TabIndex = 125
        Me.LabelCDordera.Text = "Coef. Dordera:"
        Me.LabelCDordera.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxAnchoMuro
        '
        Me.TextBoxAnchoMuro.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxAnchoMuro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAnchoMuro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnchoMuro.ForeColor = System.Drawing.Color.White
        Me.TextBoxAnchoMuro.Location = New System.Drawing.Point(357, 41)
        Me.TextBoxAnchoMuro.MaxLength = 16
        Me.TextBoxAnchoMuro.Name = "TextBoxAnchoMuro"
        Me.TextBoxAnchoMuro.Size = New System.Drawing.Size(63, 23)
        Me.TextBoxAnchoMuro.TabIndex = 123
        Me.TextBoxAnchoMuro.Text = "0"
        '
        'LabelAnchoMuro
        '
        Me.LabelAnchoMuro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAnchoMuro.Location = New System.Drawing.Point(270, 45)
        Me.LabelAnchoMuro.Name = "LabelAnchoMuro"
        Me.LabelAnchoMuro.Size = New System.Drawing.Size(85, 15)
        Me.LabelAnchoMuro.TabIndex = 122
        Me.LabelAnchoMuro.Text = "Anchura muro:"
        Me.LabelAnchoMuro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(422, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 15)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "m"
        '
        'TextBoxMaxH
        '
        Me.TextBoxMaxH.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxMaxH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMaxH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMaxH.ForeColor = System.Drawing.Color.White
        Me.TextBoxMaxH.Location = New System.Drawing.Point(106, 41)
        Me.TextBoxMaxH.MaxLength = 16
        Me.TextBoxMaxH.Name = "TextBoxMaxH"
        Me.TextBoxMaxH.Size = New System.Drawing.Size(63, 23)
        Me.TextBoxMaxH.TabIndex = 120
        Me.TextBoxMaxH.Text = "0"
        '
        'LabelMaxH
        '
        Me.LabelMaxH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaxH.Location = New System.Drawing.Point(6, 45)
        Me.LabelMaxH.Name = "LabelMaxH"
        Me.LabelMaxH.Size = New System.Drawing.Size(98, 15)
        Me.LabelMaxH.TabIndex = 119
        Me.LabelMaxH.Text = "Cota maxima:"
        Me.LabelMaxH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(171, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 15)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "m"
        '
        'TextBoxAltMuro
        '
        Me.TextBoxAltMuro.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxAltMuro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAltMuro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAltMuro.ForeColor = System.Drawing.Color.White
        Me.TextBoxAltMuro.Location = New System.Drawing.Point(357, 15)
        Me.TextBoxAltMuro.MaxLength = 16
        Me.TextBoxAltMuro.Name = "TextBoxAltMuro"
        Me.TextBoxAltMuro.Size = New System.Drawing.Size(63, 23)
        Me.TextBoxAltMuro.TabIndex = 117
        Me.TextBoxAltMuro.Text = "0"
        '
        'LabelAltMuro
        '
        Me.LabelAltMuro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAltMuro.Location = New System.Drawing.Point(282, 19)
        Me.LabelAltMuro.Name = "LabelAltMuro"
        Me.LabelAltMuro.Size = New System.Drawing.Size(73, 15)
        Me.LabelAltMuro.TabIndex = 116
        Me.LabelAltMuro.Text = "Altura muro:"
        Me.LabelAltMuro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelm
        '
        Me.Labelm.AutoSize = True
        Me.Labelm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelm.Location = New System.Drawing.Point(422, 19)
        Me.Labelm.Name = "Labelm"
        Me.Labelm.Size = New System.Drawing.Size(18, 15)
        Me.Labelm.TabIndex = 118
        Me.Labelm.Text = "m"
        '
        'BarraTituloVentana
        '
        Me.BarraTituloVentana.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BarraTituloVentana.BackgroundImage = CType(resources.GetObject("BarraTituloVentana.BackgroundImage"), System.Drawing.Image)
        Me.BarraTituloVentana.Controls.Add(Me.TituloVentana)
        Me.BarraTituloVentana.Controls.Add(Me.BtnCerrar)
        Me.BarraTituloVentana.Location = New System.Drawing.Point(0, 0)
        Me.BarraTituloVentana.Name = "BarraTituloVentana"
        Me.BarraTituloVentana.Size = New System.Drawing.Size(498, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(133, 2)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(232, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Asistente Dordera"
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
        Me.BtnCerrar.Location = New System.Drawing.Point(470, 1)
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(24, 24)
        Me.BtnCerrar.TabIndex = 28
        Me.BtnCerrar.UseVisualStyleBackColor = False
        '
        'Timer1
        '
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
        Me.GroupNotice.Location = New System.Drawing.Point(11, 406)
        Me.GroupNotice.Name = "GroupNotice"
        Me.GroupNotice.Size = New System.Drawing.Size(476, 82)
        Me.GroupNotice.TabIndex = 130
        Me.GroupNotice.TabStop = False
        Me.GroupNotice.Text = "Nota"
        '
        'LabelNotice
        '
        Me.LabelNotice.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNotice.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelNotice.Location = New System.Drawing.Point(6, 19)
        Me.LabelNotice.Name = "LabelNotice"
        Me.LabelNotice.Size = New System.Drawing.Size(464, 51)
        Me.LabelNotice.TabIndex = 125
        Me.LabelNotice.Text = "Este asistente generara una tabla de para 32 valores de altura entre 0 y ""h""."
        '
        'TableWizDordera
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CancelarButton
        Me.ClientSize = New System.Drawing.Size(500, 550)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TableWizDordera"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asistente Manning"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.GroupBoxDordera.ResumeLayout(False)
        CType(Me.PictureBoxFludWing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxEnCorteYPlato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxEsquinasEnDiagonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxEsquinasEnCorte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPicoRedondeado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxEnPico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRedondeado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCuadrado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDimension.ResumeLayout(False)
        Me.GroupBoxDimension.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.GroupNotice.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OKButton As Button
    Friend WithEvents CancelarButton As Button
    Friend WithEvents PanelContenedorFormulario As Panel
    Friend WithEvents BarraTituloVentana As Panel
    Friend WithEvents TituloVentana As Label
    Friend WithEvents BtnCerrar As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents GroupBoxDimension As GroupBox
    Friend WithEvents GroupBoxDordera As GroupBox
    Friend WithEvents PictureBoxFludWing As PictureBox
    Friend WithEvents PictureBoxEnCorteYPlato As PictureBox
    Friend WithEvents PictureBoxEsquinasEnDiagonal As PictureBox
    Friend WithEvents PictureBoxEsquinasEnCorte As PictureBox
    Friend WithEvents PictureBoxPicoRedondeado As PictureBox
    Friend WithEvents PictureBoxEnPico As PictureBox
    Friend WithEvents PictureBoxRedondeado As PictureBox
    Friend WithEvents PictureBoxCuadrado As PictureBox
    Friend WithEvents LabelMuroFuidWing As Label
    Friend WithEvents LabelMuroConEsquinasEnCorteYPlato As Label
    Friend WithEvents LabelMuroConEsquinasEnDiagonal As Label
    Friend WithEvents LabelMuroConEsquinasEnCorte As Label
    Friend WithEvents LabelMuroConPicoRedondeado As Label
    Friend WithEvents LabelMuroEnPico As Label
    Friend WithEvents LabelMuroRedondeado As Label
    Friend WithEvents LabelMuroCuadrado As Label
    Friend WithEvents TextBoxCDordera As TextBox
    Friend WithEvents LabelCDordera As Label
    Friend WithEvents TextBoxAnchoMuro As TextBox
    Friend WithEvents LabelAnchoMuro As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBoxMaxH As TextBox
    Friend WithEvents LabelMaxH As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBoxAltMuro As TextBox
    Friend WithEvents LabelAltMuro As Label
    Friend WithEvents Labelm As Label
    Friend WithEvents GroupNotice As GroupBox
    Friend WithEvents LabelNotice As Label
End Class
End Namespace
