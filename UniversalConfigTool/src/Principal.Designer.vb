Namespace UniversalConfigTool
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.SuperBoton = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnPatronIndice = New System.Windows.Forms.Button()
        Me.BtnPatronSubtituloIndice = New System.Windows.Forms.Button()
        Me.LabelMensajeAyuda = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelCabecera = New System.Windows.Forms.Panel()
        Me.BtnSeleccionIdioma = New System.Windows.Forms.Button()
        Me.BtnSeleccionModelo = New System.Windows.Forms.Button()
        Me.LabelTituloEstacion = New System.Windows.Forms.Label()
        Me.BtnGuardar = New System.Windows.Forms.Button()
        Me.BtnAbrir = New System.Windows.Forms.Button()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.BtnMinimizar = New System.Windows.Forms.Button()
        Me.LogoRaltefen = New System.Windows.Forms.PictureBox()
        Me.PanelEstado = New System.Windows.Forms.Panel()
        Me.LabelConStat = New System.Windows.Forms.Label()
        Me.LedBusy = New System.Windows.Forms.Panel()
        Me.LabelBusy = New System.Windows.Forms.Label()
        Me.LogoRaltefenFoco = New System.Windows.Forms.PictureBox()
        Me.DownloadLink = New System.Windows.Forms.LinkLabel()
        Me.LabelNewVersion = New System.Windows.Forms.Label()
        Me.LedUpdate = New System.Windows.Forms.Panel()
        Me.LabelDataAge = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.PatronLedApagado = New System.Windows.Forms.Panel()
        Me.PatronLedEncendido = New System.Windows.Forms.Panel()
        Me.LedRx = New System.Windows.Forms.Panel()
        Me.LedTx = New System.Windows.Forms.Panel()
        Me.LabelRx = New System.Windows.Forms.Label()
        Me.LabelTx = New System.Windows.Forms.Label()
        Me.LogoCymeto = New System.Windows.Forms.PictureBox()
        Me.LogoVoid = New System.Windows.Forms.PictureBox()
        Me.BtnPatronNavegacionSubcategoria = New System.Windows.Forms.Button()
        Me.ImagenLineaCategoriaAsubcategoria = New System.Windows.Forms.PictureBox()
        Me.BtnPatronRangoIndices = New System.Windows.Forms.Button()
        Me.ImagenCerrarAyuda = New System.Windows.Forms.PictureBox()
        Me.ImagenAyuda = New System.Windows.Forms.PictureBox()
        Me.ImagenEngranaje = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBorde = New System.Windows.Forms.PictureBox()
        Me.TimerLed = New System.Windows.Forms.Timer(Me.components)
        Me.SuperBotonEnabled = New System.Windows.Forms.Button()
        Me.SuperBotonDisabled = New System.Windows.Forms.Button()
        Me.TimerSuperBoton = New System.Windows.Forms.Timer(Me.components)
        Me.Linea2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelIdioma = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.BtnEspanol = New System.Windows.Forms.Button()
        Me.BtnEnglish = New System.Windows.Forms.Button()
        Me.BtnPortugues = New System.Windows.Forms.Button()
        Me.BtnItaliano = New System.Windows.Forms.Button()
        Me.PanelIndices = New UniversalConfigTool.DoubleBufferPanel()
        Me.LabelTituloSeccionActual = New System.Windows.Forms.Label()
        Me.PanelNavegacionIndice = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.PanelSelectorRangoIndices = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.PanelModelo = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.BtnModeloHermesTCR200Plus = New System.Windows.Forms.Button()
        Me.BtnModeloHermesTCR200 = New System.Windows.Forms.Button()
        Me.BtnModeloHermesTCR210 = New System.Windows.Forms.Button()
        Me.BtnModeloHermesM100 = New System.Windows.Forms.Button()
        Me.BtnModeloHermesM100Modbus = New System.Windows.Forms.Button()
        Me.BtnModeloHermesM102 = New System.Windows.Forms.Button()
        Me.BtnModeloHermesM103 = New System.Windows.Forms.Button()
        Me.BtnModeloHermesLC1 = New System.Windows.Forms.Button()
        Me.BtnModeloHermesLC2Plus = New System.Windows.Forms.Button()
        Me.BtnModeloHermesLC2 = New System.Windows.Forms.Button()
        Me.BtnModeloNemosN100Plus = New System.Windows.Forms.Button()
        Me.BtnModeloNemosN100 = New System.Windows.Forms.Button()
        Me.BtnModeloNemosN200Plus = New System.Windows.Forms.Button()
        Me.BtnModeloNemosN200 = New System.Windows.Forms.Button()
        Me.BtnModeloNemosLPPlus = New System.Windows.Forms.Button()
        Me.BtnModeloNemosLP = New System.Windows.Forms.Button()
        Me.PanelSuperBoton = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.PanelNavegacionCategoria = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.BtnGeneral = New System.Windows.Forms.Button()
        Me.BtnEntradasSalidas = New System.Windows.Forms.Button()
        Me.BtnTemporizadores = New System.Windows.Forms.Button()
        Me.BtnDiagnostico = New System.Windows.Forms.Button()
        Me.PanelLineasCategoriaAsubcategoria = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.LineaGeneral = New UniversalConfigTool.DoubleBufferPanel()
        Me.LineaEntradasSalidas = New UniversalConfigTool.DoubleBufferPanel()
        Me.LineaTemporizadores = New UniversalConfigTool.DoubleBufferPanel()
        Me.LineaDiagnostico = New UniversalConfigTool.DoubleBufferPanel()
        Me.PanelLineaHorizonalSubcategoria = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.PanelNavegacionSubcategoria = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        Me.DoubleBufferFlowLayoutPanel1 = New UniversalConfigTool.DoubleBufferFlowLayoutPanel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCabecera.SuspendLayout()
        CType(Me.LogoRaltefen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEstado.SuspendLayout()
        CType(Me.LogoRaltefenFoco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoCymeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoVoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenLineaCategoriaAsubcategoria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenCerrarAyuda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAyuda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenEngranaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBorde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelIdioma.SuspendLayout()
        Me.PanelIndices.SuspendLayout()
        Me.PanelModelo.SuspendLayout()
        Me.PanelSuperBoton.SuspendLayout()
        Me.PanelNavegacionCategoria.SuspendLayout()
        Me.PanelLineasCategoriaAsubcategoria.SuspendLayout()
        Me.SuspendLayout()
        '
        'SuperBoton
        '
        Me.SuperBoton.AutoSize = True
        Me.SuperBoton.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBoton.BackgroundImage = CType(resources.GetObject("SuperBoton.BackgroundImage"), System.Drawing.Image)
        Me.SuperBoton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBoton.FlatAppearance.BorderSize = 0
        Me.SuperBoton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBoton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBoton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuperBoton.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperBoton.ForeColor = System.Drawing.Color.White
        Me.SuperBoton.Image = CType(resources.GetObject("SuperBoton.Image"), System.Drawing.Image)
        Me.SuperBoton.Location = New System.Drawing.Point(0, -1)
        Me.SuperBoton.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperBoton.Name = "SuperBoton"
        Me.SuperBoton.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.SuperBoton.Size = New System.Drawing.Size(136, 45)
        Me.SuperBoton.TabIndex = 22
        Me.SuperBoton.Text = "Menú"
        Me.SuperBoton.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.SuperBoton.UseVisualStyleBackColor = False
        '
        'BtnPatronIndice
        '
        Me.BtnPatronIndice.BackColor = System.Drawing.Color.Transparent
        Me.BtnPatronIndice.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BtnPatronIndice.FlatAppearance.BorderSize = 0
        Me.BtnPatronIndice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnPatronIndice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnPatronIndice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPatronIndice.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPatronIndice.ForeColor = System.Drawing.Color.White
        Me.BtnPatronIndice.Location = New System.Drawing.Point(1007, 177)
        Me.BtnPatronIndice.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPatronIndice.Name = "BtnPatronIndice"
        Me.BtnPatronIndice.Size = New System.Drawing.Size(96, 25)
        Me.BtnPatronIndice.TabIndex = 13
        Me.BtnPatronIndice.Text = "0"
        Me.BtnPatronIndice.UseVisualStyleBackColor = False
        Me.BtnPatronIndice.Visible = False
        '
        'BtnPatronSubtituloIndice
        '
        Me.BtnPatronSubtituloIndice.AutoEllipsis = True
        Me.BtnPatronSubtituloIndice.BackColor = System.Drawing.Color.Transparent
        Me.BtnPatronSubtituloIndice.BackgroundImage = CType(resources.GetObject("BtnPatronSubtituloIndice.BackgroundImage"), System.Drawing.Image)
        Me.BtnPatronSubtituloIndice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPatronSubtituloIndice.FlatAppearance.BorderSize = 0
        Me.BtnPatronSubtituloIndice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnPatronSubtituloIndice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnPatronSubtituloIndice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPatronSubtituloIndice.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPatronSubtituloIndice.ForeColor = System.Drawing.Color.White
        Me.BtnPatronSubtituloIndice.Location = New System.Drawing.Point(1007, 209)
        Me.BtnPatronSubtituloIndice.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPatronSubtituloIndice.Name = "BtnPatronSubtituloIndice"
        Me.BtnPatronSubtituloIndice.Size = New System.Drawing.Size(96, 20)
        Me.BtnPatronSubtituloIndice.TabIndex = 14
        Me.BtnPatronSubtituloIndice.Text = "Temperatu"
        Me.BtnPatronSubtituloIndice.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnPatronSubtituloIndice.UseVisualStyleBackColor = False
        Me.BtnPatronSubtituloIndice.Visible = False
        '
        'LabelMensajeAyuda
        '
        Me.LabelMensajeAyuda.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.LabelMensajeAyuda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelMensajeAyuda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelMensajeAyuda.Location = New System.Drawing.Point(777, 439)
        Me.LabelMensajeAyuda.Name = "LabelMensajeAyuda"
        Me.LabelMensajeAyuda.Padding = New System.Windows.Forms.Padding(35, 10, 5, 5)
        Me.LabelMensajeAyuda.Size = New System.Drawing.Size(386, 170)
        Me.LabelMensajeAyuda.TabIndex = 37
        Me.LabelMensajeAyuda.Text = "Ejemplo de ayuda"
        Me.LabelMensajeAyuda.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(784, 449)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PanelCabecera
        '
        Me.PanelCabecera.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelCabecera.BackgroundImage = CType(resources.GetObject("PanelCabecera.BackgroundImage"), System.Drawing.Image)
        Me.PanelCabecera.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelCabecera.Controls.Add(Me.BtnSeleccionIdioma)
        Me.PanelCabecera.Controls.Add(Me.BtnSeleccionModelo)
        Me.PanelCabecera.Controls.Add(Me.LabelTituloEstacion)
        Me.PanelCabecera.Controls.Add(Me.BtnGuardar)
        Me.PanelCabecera.Controls.Add(Me.BtnAbrir)
        Me.PanelCabecera.Controls.Add(Me.BtnCerrar)
        Me.PanelCabecera.Controls.Add(Me.BtnMinimizar)
        Me.PanelCabecera.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelCabecera.Location = New System.Drawing.Point(0, 0)
        Me.PanelCabecera.Name = "PanelCabecera"
        Me.PanelCabecera.Size = New System.Drawing.Size(1200, 44)
        Me.PanelCabecera.TabIndex = 41
        '
        'BtnSeleccionIdioma
        '
        Me.BtnSeleccionIdioma.BackColor = System.Drawing.Color.Transparent
        Me.BtnSeleccionIdioma.BackgroundImage = CType(resources.GetObject("BtnSeleccionIdioma.BackgroundImage"), System.Drawing.Image)
        Me.BtnSeleccionIdioma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnSeleccionIdioma.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnSeleccionIdioma.FlatAppearance.BorderSize = 0
        Me.BtnSeleccionIdioma.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnSeleccionIdioma.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnSeleccionIdioma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSeleccionIdioma.Font = New System.Drawing.Font("Segoe UI Semibold", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSeleccionIdioma.ForeColor = System.Drawing.Color.White
        Me.BtnSeleccionIdioma.Image = CType(resources.GetObject("BtnSeleccionIdioma.Image"), System.Drawing.Image)
        Me.BtnSeleccionIdioma.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSeleccionIdioma.Location = New System.Drawing.Point(995, 0)
        Me.BtnSeleccionIdioma.Name = "BtnSeleccionIdioma"
        Me.BtnSeleccionIdioma.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.BtnSeleccionIdioma.Size = New System.Drawing.Size(138, 45)
        Me.BtnSeleccionIdioma.TabIndex = 37
        Me.BtnSeleccionIdioma.Text = "Español"
        Me.BtnSeleccionIdioma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSeleccionIdioma.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnSeleccionIdioma.UseVisualStyleBackColor = False
        '
        'BtnSeleccionModelo
        '
        Me.BtnSeleccionModelo.BackColor = System.Drawing.Color.Transparent
        Me.BtnSeleccionModelo.BackgroundImage = CType(resources.GetObject("BtnSeleccionModelo.BackgroundImage"), System.Drawing.Image)
        Me.BtnSeleccionModelo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnSeleccionModelo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnSeleccionModelo.FlatAppearance.BorderSize = 0
        Me.BtnSeleccionModelo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnSeleccionModelo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnSeleccionModelo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSeleccionModelo.Font = New System.Drawing.Font("Segoe UI Semibold", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSeleccionModelo.ForeColor = System.Drawing.Color.White
        Me.BtnSeleccionModelo.Image = CType(resources.GetObject("BtnSeleccionModelo.Image"), System.Drawing.Image)
        Me.BtnSeleccionModelo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSeleccionModelo.Location = New System.Drawing.Point(731, 0)
        Me.BtnSeleccionModelo.Name = "BtnSeleccionModelo"
        Me.BtnSeleccionModelo.Padding = New System.Windows.Forms.Padding(10, 0, 30, 0)
        Me.BtnSeleccionModelo.Size = New System.Drawing.Size(280, 45)
        Me.BtnSeleccionModelo.TabIndex = 24
        Me.BtnSeleccionModelo.Text = "Modelo seleccionado:"
        Me.BtnSeleccionModelo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSeleccionModelo.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.BtnSeleccionModelo.UseVisualStyleBackColor = False
        '
        'LabelTituloEstacion
        '
        Me.LabelTituloEstacion.AutoEllipsis = True
        Me.LabelTituloEstacion.BackColor = System.Drawing.Color.Transparent
        Me.LabelTituloEstacion.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTituloEstacion.ForeColor = System.Drawing.Color.White
        Me.LabelTituloEstacion.Location = New System.Drawing.Point(328, 7)
        Me.LabelTituloEstacion.Name = "LabelTituloEstacion"
        Me.LabelTituloEstacion.Size = New System.Drawing.Size(413, 32)
        Me.LabelTituloEstacion.TabIndex = 36
        Me.LabelTituloEstacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnGuardar
        '
        Me.BtnGuardar.BackColor = System.Drawing.Color.Transparent
        Me.BtnGuardar.FlatAppearance.BorderSize = 0
        Me.BtnGuardar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnGuardar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnGuardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGuardar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuardar.ForeColor = System.Drawing.Color.White
        Me.BtnGuardar.Image = CType(resources.GetObject("BtnGuardar.Image"), System.Drawing.Image)
        Me.BtnGuardar.Location = New System.Drawing.Point(235, -1)
        Me.BtnGuardar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.BtnGuardar.Size = New System.Drawing.Size(92, 46)
        Me.BtnGuardar.TabIndex = 35
        Me.BtnGuardar.Text = "Guardar"
        Me.BtnGuardar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnGuardar.UseVisualStyleBackColor = False
        '
        'BtnAbrir
        '
        Me.BtnAbrir.BackColor = System.Drawing.Color.Transparent
        Me.BtnAbrir.FlatAppearance.BorderSize = 0
        Me.BtnAbrir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnAbrir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnAbrir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAbrir.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAbrir.ForeColor = System.Drawing.Color.White
        Me.BtnAbrir.Image = CType(resources.GetObject("BtnAbrir.Image"), System.Drawing.Image)
        Me.BtnAbrir.Location = New System.Drawing.Point(135, -1)
        Me.BtnAbrir.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnAbrir.Name = "BtnAbrir"
        Me.BtnAbrir.Padding = New System.Windows.Forms.Padding(8, 1, 0, 0)
        Me.BtnAbrir.Size = New System.Drawing.Size(100, 49)
        Me.BtnAbrir.TabIndex = 34
        Me.BtnAbrir.Text = "Abrir"
        Me.BtnAbrir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnAbrir.UseVisualStyleBackColor = False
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
        Me.BtnCerrar.Location = New System.Drawing.Point(1169, 11)
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(19, 19)
        Me.BtnCerrar.TabIndex = 27
        Me.BtnCerrar.UseVisualStyleBackColor = False
        '
        'BtnMinimizar
        '
        Me.BtnMinimizar.BackColor = System.Drawing.Color.Transparent
        Me.BtnMinimizar.FlatAppearance.BorderSize = 0
        Me.BtnMinimizar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnMinimizar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnMinimizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinimizar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMinimizar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnMinimizar.Image = CType(resources.GetObject("BtnMinimizar.Image"), System.Drawing.Image)
        Me.BtnMinimizar.Location = New System.Drawing.Point(1141, 11)
        Me.BtnMinimizar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMinimizar.Name = "BtnMinimizar"
        Me.BtnMinimizar.Size = New System.Drawing.Size(19, 19)
        Me.BtnMinimizar.TabIndex = 25
        Me.BtnMinimizar.UseVisualStyleBackColor = False
        '
        'LogoRaltefen
        '
        Me.LogoRaltefen.BackColor = System.Drawing.Color.Transparent
        Me.LogoRaltefen.Image = My.Resources.Resources.logo_footer
        Me.LogoRaltefen.Location = New System.Drawing.Point(1101, 3)
        Me.LogoRaltefen.Name = "LogoRaltefen"
        Me.LogoRaltefen.Size = New System.Drawing.Size(87, 20)
        Me.LogoRaltefen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoRaltefen.TabIndex = 2
        Me.LogoRaltefen.TabStop = False
        Me.LogoRaltefen.Visible = False
        '
        'PanelEstado
        '
        Me.PanelEstado.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.PanelEstado.BackgroundImage = CType(resources.GetObject("PanelEstado.BackgroundImage"), System.Drawing.Image)
        Me.PanelEstado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelEstado.Controls.Add(Me.Panel2)
        Me.PanelEstado.Controls.Add(Me.Panel1)
        Me.PanelEstado.Controls.Add(Me.LabelConStat)
        Me.PanelEstado.Controls.Add(Me.LedBusy)
        Me.PanelEstado.Controls.Add(Me.LabelBusy)
        Me.PanelEstado.Controls.Add(Me.LogoRaltefenFoco)
        Me.PanelEstado.Controls.Add(Me.DownloadLink)
        Me.PanelEstado.Controls.Add(Me.LabelNewVersion)
        Me.PanelEstado.Controls.Add(Me.LedUpdate)
        Me.PanelEstado.Controls.Add(Me.LabelDataAge)
        Me.PanelEstado.Controls.Add(Me.LabelVersion)
        Me.PanelEstado.Controls.Add(Me.PatronLedApagado)
        Me.PanelEstado.Controls.Add(Me.LogoRaltefen)
        Me.PanelEstado.Controls.Add(Me.PatronLedEncendido)
        Me.PanelEstado.Controls.Add(Me.LedRx)
        Me.PanelEstado.Controls.Add(Me.LedTx)
        Me.PanelEstado.Controls.Add(Me.LabelRx)
        Me.PanelEstado.Controls.Add(Me.LabelTx)
        Me.PanelEstado.Controls.Add(Me.LogoCymeto)
        Me.PanelEstado.Controls.Add(Me.LogoVoid)
        Me.PanelEstado.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEstado.Location = New System.Drawing.Point(0, 615)
        Me.PanelEstado.MaximumSize = New System.Drawing.Size(0, 25)
        Me.PanelEstado.MinimumSize = New System.Drawing.Size(0, 25)
        Me.PanelEstado.Name = "PanelEstado"
        Me.PanelEstado.Size = New System.Drawing.Size(1200, 25)
        Me.PanelEstado.TabIndex = 42
        '
        'LabelConStat
        '
        Me.LabelConStat.BackColor = System.Drawing.Color.Transparent
        Me.LabelConStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelConStat.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelConStat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelConStat.Location = New System.Drawing.Point(125, 5)
        Me.LabelConStat.Name = "LabelConStat"
        Me.LabelConStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelConStat.Size = New System.Drawing.Size(110, 13)
        Me.LabelConStat.TabIndex = 120
        Me.LabelConStat.Text = "NO CONECTADO"
        Me.LabelConStat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LedBusy
        '
        Me.LedBusy.BackColor = System.Drawing.Color.DimGray
        Me.LedBusy.Location = New System.Drawing.Point(252, 8)
        Me.LedBusy.Name = "LedBusy"
        Me.LedBusy.Size = New System.Drawing.Size(20, 8)
        Me.LedBusy.TabIndex = 119
        '
        'LabelBusy
        '
        Me.LabelBusy.AutoSize = True
        Me.LabelBusy.BackColor = System.Drawing.Color.Transparent
        Me.LabelBusy.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBusy.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBusy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelBusy.Location = New System.Drawing.Point(272, 5)
        Me.LabelBusy.Name = "LabelBusy"
        Me.LabelBusy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBusy.Size = New System.Drawing.Size(32, 13)
        Me.LabelBusy.TabIndex = 118
        Me.LabelBusy.Text = "BUSY"
        '
        'LogoRaltefenFoco
        '
        Me.LogoRaltefenFoco.BackColor = System.Drawing.Color.Transparent
        Me.LogoRaltefenFoco.Image = My.Resources.Resources.logo_footer_azul
        Me.LogoRaltefenFoco.Location = New System.Drawing.Point(1101, 3)
        Me.LogoRaltefenFoco.Name = "LogoRaltefenFoco"
        Me.LogoRaltefenFoco.Size = New System.Drawing.Size(87, 20)
        Me.LogoRaltefenFoco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoRaltefenFoco.TabIndex = 116
        Me.LogoRaltefenFoco.TabStop = False
        Me.LogoRaltefenFoco.Visible = False
        '
        'DownloadLink
        '
        Me.DownloadLink.AutoSize = True
        Me.DownloadLink.BackColor = System.Drawing.Color.Transparent
        Me.DownloadLink.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownloadLink.LinkColor = System.Drawing.Color.White
        Me.DownloadLink.Location = New System.Drawing.Point(707, 5)
        Me.DownloadLink.Name = "DownloadLink"
        Me.DownloadLink.Size = New System.Drawing.Size(188, 13)
        Me.DownloadLink.TabIndex = 115
        Me.DownloadLink.TabStop = True
        Me.DownloadLink.Text = "http://www.vendor.example/start"
        Me.DownloadLink.Visible = False
        '
        'LabelNewVersion
        '
        Me.LabelNewVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelNewVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelNewVersion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNewVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelNewVersion.Location = New System.Drawing.Point(472, 5)
        Me.LabelNewVersion.Name = "LabelNewVersion"
        Me.LabelNewVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelNewVersion.Size = New System.Drawing.Size(240, 13)
        Me.LabelNewVersion.TabIndex = 114
        Me.LabelNewVersion.Text = "Nueva versión disponible, descárguela aquí: "
        Me.LabelNewVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelNewVersion.Visible = False
        '
        'LedUpdate
        '
        Me.LedUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedUpdate.Location = New System.Drawing.Point(329, 8)
        Me.LedUpdate.Name = "LedUpdate"
        Me.LedUpdate.Size = New System.Drawing.Size(20, 8)
        Me.LedUpdate.TabIndex = 113
        '
        'LabelDataAge
        '
        Me.LabelDataAge.AutoSize = True
        Me.LabelDataAge.BackColor = System.Drawing.Color.Transparent
        Me.LabelDataAge.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelDataAge.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataAge.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelDataAge.Location = New System.Drawing.Point(349, 5)
        Me.LabelDataAge.Name = "LabelDataAge"
        Me.LabelDataAge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelDataAge.Size = New System.Drawing.Size(57, 13)
        Me.LabelDataAge.TabIndex = 23
        Me.LabelDataAge.Text = "DATA AGE"
        Me.LabelDataAge.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelVersion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelVersion.Location = New System.Drawing.Point(1064, 6)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelVersion.Size = New System.Drawing.Size(36, 13)
        Me.LabelVersion.TabIndex = 21
        Me.LabelVersion.Text = "v7.0.0"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.DimGray
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(441, 11)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedApagado.TabIndex = 20
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedEncendido
        '
        Me.PatronLedEncendido.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PatronLedEncendido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedEncendido.Location = New System.Drawing.Point(441, 5)
        Me.PatronLedEncendido.Name = "PatronLedEncendido"
        Me.PatronLedEncendido.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedEncendido.TabIndex = 19
        Me.PatronLedEncendido.Visible = False
        '
        'LedRx
        '
        Me.LedRx.BackColor = System.Drawing.Color.DimGray
        Me.LedRx.Location = New System.Drawing.Point(70, 8)
        Me.LedRx.Name = "LedRx"
        Me.LedRx.Size = New System.Drawing.Size(20, 8)
        Me.LedRx.TabIndex = 18
        '
        'LedTx
        '
        Me.LedTx.BackColor = System.Drawing.Color.DimGray
        Me.LedTx.Location = New System.Drawing.Point(20, 8)
        Me.LedTx.Name = "LedTx"
        Me.LedTx.Size = New System.Drawing.Size(20, 8)
        Me.LedTx.TabIndex = 17
        '
        'LabelRx
        '
        Me.LabelRx.AutoSize = True
        Me.LabelRx.BackColor = System.Drawing.Color.Transparent
        Me.LabelRx.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRx.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelRx.Location = New System.Drawing.Point(90, 5)
        Me.LabelRx.Name = "LabelRx"
        Me.LabelRx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRx.Size = New System.Drawing.Size(20, 13)
        Me.LabelRx.TabIndex = 13
        Me.LabelRx.Text = "RX"
        '
        'LabelTx
        '
        Me.LabelTx.AutoSize = True
        Me.LabelTx.BackColor = System.Drawing.Color.Transparent
        Me.LabelTx.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTx.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelTx.Location = New System.Drawing.Point(40, 5)
        Me.LabelTx.Name = "LabelTx"
        Me.LabelTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTx.Size = New System.Drawing.Size(19, 13)
        Me.LabelTx.TabIndex = 12
        Me.LabelTx.Text = "TX"
        '
        'LogoCymeto
        '
        Me.LogoCymeto.BackColor = System.Drawing.Color.Transparent
        Me.LogoCymeto.Image = CType(resources.GetObject("LogoCymeto.Image"), System.Drawing.Image)
        Me.LogoCymeto.Location = New System.Drawing.Point(1101, 2)
        Me.LogoCymeto.Name = "LogoCymeto"
        Me.LogoCymeto.Size = New System.Drawing.Size(87, 20)
        Me.LogoCymeto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoCymeto.TabIndex = 22
        Me.LogoCymeto.TabStop = False
        Me.LogoCymeto.Visible = False
        '
        'LogoVoid
        '
        Me.LogoVoid.BackColor = System.Drawing.Color.Transparent
        Me.LogoVoid.Image = My.Resources.Resources.logo_footer_void
        Me.LogoVoid.Location = New System.Drawing.Point(1101, 3)
        Me.LogoVoid.Name = "LogoVoid"
        Me.LogoVoid.Size = New System.Drawing.Size(87, 20)
        Me.LogoVoid.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LogoVoid.TabIndex = 117
        Me.LogoVoid.TabStop = False
        Me.LogoVoid.Visible = False
        '
        'BtnPatronNavegacionSubcategoria
        '
        Me.BtnPatronNavegacionSubcategoria.BackColor = System.Drawing.Color.Transparent
        Me.BtnPatronNavegacionSubcategoria.BackgroundImage = CType(resources.GetObject("BtnPatronNavegacionSubcategoria.BackgroundImage"), System.Drawing.Image)
        Me.BtnPatronNavegacionSubcategoria.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPatronNavegacionSubcategoria.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.BtnPatronNavegacionSubcategoria.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnPatronNavegacionSubcategoria.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnPatronNavegacionSubcategoria.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPatronNavegacionSubcategoria.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPatronNavegacionSubcategoria.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.BtnPatronNavegacionSubcategoria.Image = CType(resources.GetObject("BtnPatronNavegacionSubcategoria.Image"), System.Drawing.Image)
        Me.BtnPatronNavegacionSubcategoria.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPatronNavegacionSubcategoria.Location = New System.Drawing.Point(31, 184)
        Me.BtnPatronNavegacionSubcategoria.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPatronNavegacionSubcategoria.Name = "BtnPatronNavegacionSubcategoria"
        Me.BtnPatronNavegacionSubcategoria.Size = New System.Drawing.Size(120, 30)
        Me.BtnPatronNavegacionSubcategoria.TabIndex = 12
        Me.BtnPatronNavegacionSubcategoria.Text = "Patrón ejemplo"
        Me.BtnPatronNavegacionSubcategoria.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnPatronNavegacionSubcategoria.UseVisualStyleBackColor = False
        Me.BtnPatronNavegacionSubcategoria.Visible = False
        '
        'ImagenLineaCategoriaAsubcategoria
        '
        Me.ImagenLineaCategoriaAsubcategoria.BackColor = System.Drawing.Color.Transparent
        Me.ImagenLineaCategoriaAsubcategoria.Image = CType(resources.GetObject("ImagenLineaCategoriaAsubcategoria.Image"), System.Drawing.Image)
        Me.ImagenLineaCategoriaAsubcategoria.Location = New System.Drawing.Point(70, 115)
        Me.ImagenLineaCategoriaAsubcategoria.Name = "ImagenLineaCategoriaAsubcategoria"
        Me.ImagenLineaCategoriaAsubcategoria.Size = New System.Drawing.Size(2, 20)
        Me.ImagenLineaCategoriaAsubcategoria.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenLineaCategoriaAsubcategoria.TabIndex = 48
        Me.ImagenLineaCategoriaAsubcategoria.TabStop = False
        Me.ImagenLineaCategoriaAsubcategoria.Visible = False
        '
        'BtnPatronRangoIndices
        '
        Me.BtnPatronRangoIndices.AutoSize = True
        Me.BtnPatronRangoIndices.BackColor = System.Drawing.Color.Transparent
        Me.BtnPatronRangoIndices.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPatronRangoIndices.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BtnPatronRangoIndices.FlatAppearance.BorderSize = 2
        Me.BtnPatronRangoIndices.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BtnPatronRangoIndices.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.BtnPatronRangoIndices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPatronRangoIndices.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPatronRangoIndices.ForeColor = System.Drawing.Color.White
        Me.BtnPatronRangoIndices.Location = New System.Drawing.Point(1118, 182)
        Me.BtnPatronRangoIndices.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPatronRangoIndices.Name = "BtnPatronRangoIndices"
        Me.BtnPatronRangoIndices.Size = New System.Drawing.Size(51, 31)
        Me.BtnPatronRangoIndices.TabIndex = 18
        Me.BtnPatronRangoIndices.Text = "0-15"
        Me.BtnPatronRangoIndices.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPatronRangoIndices.UseVisualStyleBackColor = False
        Me.BtnPatronRangoIndices.Visible = False
        '
        'ImagenCerrarAyuda
        '
        Me.ImagenCerrarAyuda.BackColor = System.Drawing.Color.Transparent
        Me.ImagenCerrarAyuda.Image = CType(resources.GetObject("ImagenCerrarAyuda.Image"), System.Drawing.Image)
        Me.ImagenCerrarAyuda.Location = New System.Drawing.Point(1118, 226)
        Me.ImagenCerrarAyuda.Name = "ImagenCerrarAyuda"
        Me.ImagenCerrarAyuda.Size = New System.Drawing.Size(20, 25)
        Me.ImagenCerrarAyuda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenCerrarAyuda.TabIndex = 52
        Me.ImagenCerrarAyuda.TabStop = False
        Me.ImagenCerrarAyuda.Visible = False
        '
        'ImagenAyuda
        '
        Me.ImagenAyuda.BackColor = System.Drawing.Color.Transparent
        Me.ImagenAyuda.Image = CType(resources.GetObject("ImagenAyuda.Image"), System.Drawing.Image)
        Me.ImagenAyuda.Location = New System.Drawing.Point(1144, 221)
        Me.ImagenAyuda.Name = "ImagenAyuda"
        Me.ImagenAyuda.Size = New System.Drawing.Size(48, 48)
        Me.ImagenAyuda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenAyuda.TabIndex = 54
        Me.ImagenAyuda.TabStop = False
        Me.ImagenAyuda.Visible = False
        '
        'ImagenEngranaje
        '
        Me.ImagenEngranaje.BackColor = System.Drawing.Color.Transparent
        Me.ImagenEngranaje.Image = CType(resources.GetObject("ImagenEngranaje.Image"), System.Drawing.Image)
        Me.ImagenEngranaje.Location = New System.Drawing.Point(1143, 286)
        Me.ImagenEngranaje.Name = "ImagenEngranaje"
        Me.ImagenEngranaje.Size = New System.Drawing.Size(16, 16)
        Me.ImagenEngranaje.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenEngranaje.TabIndex = 56
        Me.ImagenEngranaje.TabStop = False
        Me.ImagenEngranaje.Visible = False
        '
        'PictureBoxBorde
        '
        Me.PictureBoxBorde.BackColor = System.Drawing.Color.Silver
        Me.PictureBoxBorde.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxBorde.Image = CType(resources.GetObject("PictureBoxBorde.Image"), System.Drawing.Image)
        Me.PictureBoxBorde.Location = New System.Drawing.Point(576, 297)
        Me.PictureBoxBorde.Name = "PictureBoxBorde"
        Me.PictureBoxBorde.Size = New System.Drawing.Size(48, 4)
        Me.PictureBoxBorde.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxBorde.TabIndex = 75
        Me.PictureBoxBorde.TabStop = False
        Me.PictureBoxBorde.Visible = False
        '
        'TimerLed
        '
        Me.TimerLed.Enabled = True
        Me.TimerLed.Interval = 10
        '
        'SuperBotonEnabled
        '
        Me.SuperBotonEnabled.AutoSize = True
        Me.SuperBotonEnabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonEnabled.BackgroundImage = CType(resources.GetObject("SuperBotonEnabled.BackgroundImage"), System.Drawing.Image)
        Me.SuperBotonEnabled.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonEnabled.FlatAppearance.BorderSize = 0
        Me.SuperBotonEnabled.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonEnabled.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonEnabled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuperBotonEnabled.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperBotonEnabled.ForeColor = System.Drawing.Color.White
        Me.SuperBotonEnabled.Image = CType(resources.GetObject("SuperBotonEnabled.Image"), System.Drawing.Image)
        Me.SuperBotonEnabled.Location = New System.Drawing.Point(374, 352)
        Me.SuperBotonEnabled.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperBotonEnabled.Name = "SuperBotonEnabled"
        Me.SuperBotonEnabled.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.SuperBotonEnabled.Size = New System.Drawing.Size(136, 45)
        Me.SuperBotonEnabled.TabIndex = 79
        Me.SuperBotonEnabled.Text = "Menú"
        Me.SuperBotonEnabled.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.SuperBotonEnabled.UseVisualStyleBackColor = False
        Me.SuperBotonEnabled.Visible = False
        '
        'SuperBotonDisabled
        '
        Me.SuperBotonDisabled.AutoSize = True
        Me.SuperBotonDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.SuperBotonDisabled.BackgroundImage = CType(resources.GetObject("SuperBotonDisabled.BackgroundImage"), System.Drawing.Image)
        Me.SuperBotonDisabled.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SuperBotonDisabled.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonDisabled.FlatAppearance.BorderSize = 0
        Me.SuperBotonDisabled.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonDisabled.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SuperBotonDisabled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SuperBotonDisabled.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperBotonDisabled.ForeColor = System.Drawing.Color.White
        Me.SuperBotonDisabled.Image = CType(resources.GetObject("SuperBotonDisabled.Image"), System.Drawing.Image)
        Me.SuperBotonDisabled.Location = New System.Drawing.Point(374, 412)
        Me.SuperBotonDisabled.Margin = New System.Windows.Forms.Padding(0)
        Me.SuperBotonDisabled.Name = "SuperBotonDisabled"
        Me.SuperBotonDisabled.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.SuperBotonDisabled.Size = New System.Drawing.Size(136, 45)
        Me.SuperBotonDisabled.TabIndex = 80
        Me.SuperBotonDisabled.Text = "Menú"
        Me.SuperBotonDisabled.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.SuperBotonDisabled.UseVisualStyleBackColor = False
        Me.SuperBotonDisabled.Visible = False
        '
        'Linea2
        '
        Me.Linea2.BackColor = System.Drawing.Color.Gray
        Me.Linea2.BackgroundImage = CType(resources.GetObject("Linea2.BackgroundImage"), System.Drawing.Image)
        Me.Linea2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Linea2.Location = New System.Drawing.Point(122, 615)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.Size = New System.Drawing.Size(1, 25)
        Me.Linea2.TabIndex = 84
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Location = New System.Drawing.Point(237, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 25)
        Me.Panel1.TabIndex = 85
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Location = New System.Drawing.Point(312, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 25)
        Me.Panel2.TabIndex = 85
        '
        'PanelIdioma
        '
        Me.PanelIdioma.AutoSize = True
        Me.PanelIdioma.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelIdioma.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.PanelIdioma.Controls.Add(Me.BtnEspanol)
        Me.PanelIdioma.Controls.Add(Me.BtnEnglish)
        Me.PanelIdioma.Controls.Add(Me.BtnPortugues)
        Me.PanelIdioma.Controls.Add(Me.BtnItaliano)
        Me.PanelIdioma.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanelIdioma.Location = New System.Drawing.Point(995, 47)
        Me.PanelIdioma.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelIdioma.Name = "PanelIdioma"
        Me.PanelIdioma.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelIdioma.Size = New System.Drawing.Size(138, 150)
        Me.PanelIdioma.TabIndex = 82
        Me.PanelIdioma.Visible = False
        '
        'BtnEspanol
        '
        Me.BtnEspanol.AutoSize = True
        Me.BtnEspanol.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnEspanol.BackColor = System.Drawing.Color.Transparent
        Me.BtnEspanol.FlatAppearance.BorderSize = 0
        Me.BtnEspanol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnEspanol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnEspanol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEspanol.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEspanol.ForeColor = System.Drawing.Color.White
        Me.BtnEspanol.Image = CType(resources.GetObject("BtnEspanol.Image"), System.Drawing.Image)
        Me.BtnEspanol.Location = New System.Drawing.Point(8, 8)
        Me.BtnEspanol.Name = "BtnEspanol"
        Me.BtnEspanol.Padding = New System.Windows.Forms.Padding(0, 0, 33, 0)
        Me.BtnEspanol.Size = New System.Drawing.Size(122, 29)
        Me.BtnEspanol.TabIndex = 45
        Me.BtnEspanol.Text = "Español"
        Me.BtnEspanol.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnEspanol.UseVisualStyleBackColor = False
        '
        'BtnEnglish
        '
        Me.BtnEnglish.AutoSize = True
        Me.BtnEnglish.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnEnglish.BackColor = System.Drawing.Color.Transparent
        Me.BtnEnglish.FlatAppearance.BorderSize = 0
        Me.BtnEnglish.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnEnglish.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnEnglish.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnglish.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnglish.ForeColor = System.Drawing.Color.White
        Me.BtnEnglish.Image = CType(resources.GetObject("BtnEnglish.Image"), System.Drawing.Image)
        Me.BtnEnglish.Location = New System.Drawing.Point(8, 43)
        Me.BtnEnglish.Name = "BtnEnglish"
        Me.BtnEnglish.Size = New System.Drawing.Size(86, 29)
        Me.BtnEnglish.TabIndex = 46
        Me.BtnEnglish.Text = "English"
        Me.BtnEnglish.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnEnglish.UseVisualStyleBackColor = False
        '
        'BtnPortugues
        '
        Me.BtnPortugues.AutoSize = True
        Me.BtnPortugues.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnPortugues.BackColor = System.Drawing.Color.Transparent
        Me.BtnPortugues.FlatAppearance.BorderSize = 0
        Me.BtnPortugues.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnPortugues.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnPortugues.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPortugues.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPortugues.ForeColor = System.Drawing.Color.White
        Me.BtnPortugues.Image = CType(resources.GetObject("BtnPortugues.Image"), System.Drawing.Image)
        Me.BtnPortugues.Location = New System.Drawing.Point(8, 78)
        Me.BtnPortugues.Name = "BtnPortugues"
        Me.BtnPortugues.Size = New System.Drawing.Size(104, 29)
        Me.BtnPortugues.TabIndex = 41
        Me.BtnPortugues.Text = "Português"
        Me.BtnPortugues.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnPortugues.UseVisualStyleBackColor = False
        '
        'BtnItaliano
        '
        Me.BtnItaliano.AutoSize = True
        Me.BtnItaliano.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnItaliano.BackColor = System.Drawing.Color.Transparent
        Me.BtnItaliano.FlatAppearance.BorderSize = 0
        Me.BtnItaliano.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnItaliano.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnItaliano.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnItaliano.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnItaliano.ForeColor = System.Drawing.Color.White
        Me.BtnItaliano.Image = CType(resources.GetObject("BtnItaliano.Image"), System.Drawing.Image)
        Me.BtnItaliano.Location = New System.Drawing.Point(8, 113)
        Me.BtnItaliano.Name = "BtnItaliano"
        Me.BtnItaliano.Size = New System.Drawing.Size(88, 29)
        Me.BtnItaliano.TabIndex = 44
        Me.BtnItaliano.Text = "Italiano"
        Me.BtnItaliano.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnItaliano.UseVisualStyleBackColor = False
        '
        'PanelIndices
        '
        Me.PanelIndices.AutoSize = True
        Me.PanelIndices.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.PanelIndices.Controls.Add(Me.LabelTituloSeccionActual)
        Me.PanelIndices.Controls.Add(Me.PanelNavegacionIndice)
        Me.PanelIndices.Location = New System.Drawing.Point(774, 69)
        Me.PanelIndices.Name = "PanelIndices"
        Me.PanelIndices.Size = New System.Drawing.Size(390, 72)
        Me.PanelIndices.TabIndex = 46
        '
        'LabelTituloSeccionActual
        '
        Me.LabelTituloSeccionActual.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.LabelTituloSeccionActual.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTituloSeccionActual.ForeColor = System.Drawing.Color.White
        Me.LabelTituloSeccionActual.Location = New System.Drawing.Point(3, 2)
        Me.LabelTituloSeccionActual.Name = "LabelTituloSeccionActual"
        Me.LabelTituloSeccionActual.Size = New System.Drawing.Size(384, 21)
        Me.LabelTituloSeccionActual.TabIndex = 36
        Me.LabelTituloSeccionActual.Text = "Entradas Analógicas"
        Me.LabelTituloSeccionActual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelNavegacionIndice
        '
        Me.PanelNavegacionIndice.AutoSize = True
        Me.PanelNavegacionIndice.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelNavegacionIndice.BackgroundImage = CType(resources.GetObject("PanelNavegacionIndice.BackgroundImage"), System.Drawing.Image)
        Me.PanelNavegacionIndice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelNavegacionIndice.Location = New System.Drawing.Point(3, 25)
        Me.PanelNavegacionIndice.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.PanelNavegacionIndice.MaximumSize = New System.Drawing.Size(386, 2)
        Me.PanelNavegacionIndice.MinimumSize = New System.Drawing.Size(2, 45)
        Me.PanelNavegacionIndice.Name = "PanelNavegacionIndice"
        Me.PanelNavegacionIndice.Size = New System.Drawing.Size(384, 45)
        Me.PanelNavegacionIndice.TabIndex = 35
        '
        'PanelSelectorRangoIndices
        '
        Me.PanelSelectorRangoIndices.AutoSize = True
        Me.PanelSelectorRangoIndices.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelSelectorRangoIndices.Location = New System.Drawing.Point(774, 271)
        Me.PanelSelectorRangoIndices.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.PanelSelectorRangoIndices.MaximumSize = New System.Drawing.Size(390, 0)
        Me.PanelSelectorRangoIndices.MinimumSize = New System.Drawing.Size(390, 0)
        Me.PanelSelectorRangoIndices.Name = "PanelSelectorRangoIndices"
        Me.PanelSelectorRangoIndices.Size = New System.Drawing.Size(390, 0)
        Me.PanelSelectorRangoIndices.TabIndex = 37
        '
        'PanelModelo
        '
        Me.PanelModelo.AutoSize = True
        Me.PanelModelo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelModelo.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesTCR200Plus)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesTCR200)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesTCR210)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesM100)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesM100Modbus)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesM102)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesM103)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesLC1)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesLC2Plus)
        Me.PanelModelo.Controls.Add(Me.BtnModeloHermesLC2)
        Me.PanelModelo.Controls.Add(Me.BtnModeloNemosN100Plus)
        Me.PanelModelo.Controls.Add(Me.BtnModeloNemosN100)
        Me.PanelModelo.Controls.Add(Me.BtnModeloNemosN200Plus)
        Me.PanelModelo.Controls.Add(Me.BtnModeloNemosN200)
        Me.PanelModelo.Controls.Add(Me.BtnModeloNemosLPPlus)
        Me.PanelModelo.Controls.Add(Me.BtnModeloNemosLP)
        Me.PanelModelo.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanelModelo.Location = New System.Drawing.Point(731, 47)
        Me.PanelModelo.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelModelo.Name = "PanelModelo"
        Me.PanelModelo.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelModelo.Size = New System.Drawing.Size(255, 490)
        Me.PanelModelo.TabIndex = 29
        Me.PanelModelo.Visible = False
        '
        'BtnModeloHermesTCR200Plus
        '
        Me.BtnModeloHermesTCR200Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesTCR200Plus.BackgroundImage = CType(resources.GetObject("BtnModeloHermesTCR200Plus.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesTCR200Plus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesTCR200Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesTCR200Plus.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesTCR200Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesTCR200Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesTCR200Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesTCR200Plus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesTCR200Plus.Image = CType(resources.GetObject("BtnModeloHermesTCR200Plus.Image"), System.Drawing.Image)
        Me.BtnModeloHermesTCR200Plus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesTCR200Plus.Location = New System.Drawing.Point(5, 5)
        Me.BtnModeloHermesTCR200Plus.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesTCR200Plus.Name = "BtnModeloHermesTCR200Plus"
        Me.BtnModeloHermesTCR200Plus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesTCR200Plus.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesTCR200Plus.TabIndex = 37
        Me.BtnModeloHermesTCR200Plus.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesTCR200
        '
        Me.BtnModeloHermesTCR200.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesTCR200.BackgroundImage = CType(resources.GetObject("BtnModeloHermesTCR200.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesTCR200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesTCR200.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesTCR200.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesTCR200.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesTCR200.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesTCR200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesTCR200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesTCR200.Image = CType(resources.GetObject("BtnModeloHermesTCR200.Image"), System.Drawing.Image)
        Me.BtnModeloHermesTCR200.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesTCR200.Location = New System.Drawing.Point(5, 35)
        Me.BtnModeloHermesTCR200.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesTCR200.Name = "BtnModeloHermesTCR200"
        Me.BtnModeloHermesTCR200.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesTCR200.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesTCR200.TabIndex = 27
        Me.BtnModeloHermesTCR200.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesTCR210
        '
        Me.BtnModeloHermesTCR210.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesTCR210.BackgroundImage = CType(resources.GetObject("BtnModeloHermesTCR210.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesTCR210.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesTCR210.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesTCR210.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesTCR210.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesTCR210.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesTCR210.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesTCR210.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesTCR210.Image = CType(resources.GetObject("BtnModeloHermesTCR210.Image"), System.Drawing.Image)
        Me.BtnModeloHermesTCR210.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesTCR210.Location = New System.Drawing.Point(5, 65)
        Me.BtnModeloHermesTCR210.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesTCR210.Name = "BtnModeloHermesTCR210"
        Me.BtnModeloHermesTCR210.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesTCR210.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesTCR210.TabIndex = 34
        Me.BtnModeloHermesTCR210.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesM100
        '
        Me.BtnModeloHermesM100.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesM100.BackgroundImage = CType(resources.GetObject("BtnModeloHermesM100.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesM100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesM100.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesM100.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesM100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesM100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesM100.Image = CType(resources.GetObject("BtnModeloHermesM100.Image"), System.Drawing.Image)
        Me.BtnModeloHermesM100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesM100.Location = New System.Drawing.Point(5, 95)
        Me.BtnModeloHermesM100.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesM100.Name = "BtnModeloHermesM100"
        Me.BtnModeloHermesM100.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesM100.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesM100.TabIndex = 28
        Me.BtnModeloHermesM100.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesM100Modbus
        '
        Me.BtnModeloHermesM100Modbus.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesM100Modbus.BackgroundImage = CType(resources.GetObject("BtnModeloHermesM100Modbus.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesM100Modbus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesM100Modbus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesM100Modbus.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesM100Modbus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM100Modbus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM100Modbus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesM100Modbus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesM100Modbus.Image = CType(resources.GetObject("BtnModeloHermesM100Modbus.Image"), System.Drawing.Image)
        Me.BtnModeloHermesM100Modbus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesM100Modbus.Location = New System.Drawing.Point(5, 125)
        Me.BtnModeloHermesM100Modbus.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesM100Modbus.Name = "BtnModeloHermesM100Modbus"
        Me.BtnModeloHermesM100Modbus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesM100Modbus.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesM100Modbus.TabIndex = 29
        Me.BtnModeloHermesM100Modbus.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesM102
        '
        Me.BtnModeloHermesM102.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesM102.BackgroundImage = CType(resources.GetObject("BtnModeloHermesM102.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesM102.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesM102.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesM102.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesM102.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM102.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesM102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesM102.Image = CType(resources.GetObject("BtnModeloHermesM102.Image"), System.Drawing.Image)
        Me.BtnModeloHermesM102.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesM102.Location = New System.Drawing.Point(5, 155)
        Me.BtnModeloHermesM102.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesM102.Name = "BtnModeloHermesM102"
        Me.BtnModeloHermesM102.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesM102.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesM102.TabIndex = 30
        Me.BtnModeloHermesM102.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesM103
        '
        Me.BtnModeloHermesM103.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesM103.BackgroundImage = CType(resources.GetObject("BtnModeloHermesM103.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesM103.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesM103.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesM103.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesM103.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM103.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesM103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesM103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesM103.Image = CType(resources.GetObject("BtnModeloHermesM103.Image"), System.Drawing.Image)
        Me.BtnModeloHermesM103.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesM103.Location = New System.Drawing.Point(5, 185)
        Me.BtnModeloHermesM103.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesM103.Name = "BtnModeloHermesM103"
        Me.BtnModeloHermesM103.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesM103.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesM103.TabIndex = 39
        Me.BtnModeloHermesM103.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesLC1
        '
        Me.BtnModeloHermesLC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesLC1.BackgroundImage = CType(resources.GetObject("BtnModeloHermesLC1.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesLC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesLC1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesLC1.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesLC1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesLC1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesLC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesLC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesLC1.Image = CType(resources.GetObject("BtnModeloHermesLC1.Image"), System.Drawing.Image)
        Me.BtnModeloHermesLC1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesLC1.Location = New System.Drawing.Point(5, 215)
        Me.BtnModeloHermesLC1.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesLC1.Name = "BtnModeloHermesLC1"
        Me.BtnModeloHermesLC1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesLC1.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesLC1.TabIndex = 25
        Me.BtnModeloHermesLC1.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesLC2Plus
        '
        Me.BtnModeloHermesLC2Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesLC2Plus.BackgroundImage = CType(resources.GetObject("BtnModeloHermesLC2Plus.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesLC2Plus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesLC2Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesLC2Plus.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesLC2Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesLC2Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesLC2Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesLC2Plus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesLC2Plus.Image = CType(resources.GetObject("BtnModeloHermesLC2Plus.Image"), System.Drawing.Image)
        Me.BtnModeloHermesLC2Plus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesLC2Plus.Location = New System.Drawing.Point(5, 245)
        Me.BtnModeloHermesLC2Plus.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesLC2Plus.Name = "BtnModeloHermesLC2Plus"
        Me.BtnModeloHermesLC2Plus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesLC2Plus.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesLC2Plus.TabIndex = 35
        Me.BtnModeloHermesLC2Plus.UseVisualStyleBackColor = False
        '
        'BtnModeloHermesLC2
        '
        Me.BtnModeloHermesLC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloHermesLC2.BackgroundImage = CType(resources.GetObject("BtnModeloHermesLC2.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloHermesLC2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloHermesLC2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloHermesLC2.FlatAppearance.BorderSize = 0
        Me.BtnModeloHermesLC2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesLC2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloHermesLC2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloHermesLC2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloHermesLC2.Image = CType(resources.GetObject("BtnModeloHermesLC2.Image"), System.Drawing.Image)
        Me.BtnModeloHermesLC2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloHermesLC2.Location = New System.Drawing.Point(5, 275)
        Me.BtnModeloHermesLC2.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloHermesLC2.Name = "BtnModeloHermesLC2"
        Me.BtnModeloHermesLC2.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloHermesLC2.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloHermesLC2.TabIndex = 26
        Me.BtnModeloHermesLC2.UseVisualStyleBackColor = False
        '
        'BtnModeloNemosN100Plus
        '
        Me.BtnModeloNemosN100Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloNemosN100Plus.BackgroundImage = CType(resources.GetObject("BtnModeloNemosN100Plus.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloNemosN100Plus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloNemosN100Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloNemosN100Plus.FlatAppearance.BorderSize = 0
        Me.BtnModeloNemosN100Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN100Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN100Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloNemosN100Plus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloNemosN100Plus.Image = CType(resources.GetObject("BtnModeloNemosN100Plus.Image"), System.Drawing.Image)
        Me.BtnModeloNemosN100Plus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloNemosN100Plus.Location = New System.Drawing.Point(5, 305)
        Me.BtnModeloNemosN100Plus.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloNemosN100Plus.Name = "BtnModeloNemosN100Plus"
        Me.BtnModeloNemosN100Plus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloNemosN100Plus.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloNemosN100Plus.TabIndex = 40
        Me.BtnModeloNemosN100Plus.UseVisualStyleBackColor = False
        '
        'BtnModeloNemosN100
        '
        Me.BtnModeloNemosN100.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloNemosN100.BackgroundImage = CType(resources.GetObject("BtnModeloNemosN100.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloNemosN100.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloNemosN100.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloNemosN100.FlatAppearance.BorderSize = 0
        Me.BtnModeloNemosN100.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN100.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloNemosN100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloNemosN100.Image = CType(resources.GetObject("BtnModeloNemosN100.Image"), System.Drawing.Image)
        Me.BtnModeloNemosN100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloNemosN100.Location = New System.Drawing.Point(5, 335)
        Me.BtnModeloNemosN100.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloNemosN100.Name = "BtnModeloNemosN100"
        Me.BtnModeloNemosN100.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloNemosN100.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloNemosN100.TabIndex = 31
        Me.BtnModeloNemosN100.UseVisualStyleBackColor = False
        '
        'BtnModeloNemosN200Plus
        '
        Me.BtnModeloNemosN200Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloNemosN200Plus.BackgroundImage = CType(resources.GetObject("BtnModeloNemosN200Plus.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloNemosN200Plus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloNemosN200Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloNemosN200Plus.FlatAppearance.BorderSize = 0
        Me.BtnModeloNemosN200Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN200Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN200Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloNemosN200Plus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloNemosN200Plus.Image = CType(resources.GetObject("BtnModeloNemosN200Plus.Image"), System.Drawing.Image)
        Me.BtnModeloNemosN200Plus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloNemosN200Plus.Location = New System.Drawing.Point(5, 365)
        Me.BtnModeloNemosN200Plus.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloNemosN200Plus.Name = "BtnModeloNemosN200Plus"
        Me.BtnModeloNemosN200Plus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloNemosN200Plus.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloNemosN200Plus.TabIndex = 36
        Me.BtnModeloNemosN200Plus.UseVisualStyleBackColor = False
        '
        'BtnModeloNemosN200
        '
        Me.BtnModeloNemosN200.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloNemosN200.BackgroundImage = CType(resources.GetObject("BtnModeloNemosN200.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloNemosN200.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloNemosN200.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloNemosN200.FlatAppearance.BorderSize = 0
        Me.BtnModeloNemosN200.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN200.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosN200.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloNemosN200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloNemosN200.Image = CType(resources.GetObject("BtnModeloNemosN200.Image"), System.Drawing.Image)
        Me.BtnModeloNemosN200.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloNemosN200.Location = New System.Drawing.Point(5, 395)
        Me.BtnModeloNemosN200.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloNemosN200.Name = "BtnModeloNemosN200"
        Me.BtnModeloNemosN200.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloNemosN200.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloNemosN200.TabIndex = 31
        Me.BtnModeloNemosN200.UseVisualStyleBackColor = False
        '
        'BtnModeloNemosLPPlus
        '
        Me.BtnModeloNemosLPPlus.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloNemosLPPlus.BackgroundImage = CType(resources.GetObject("BtnModeloNemosLPPlus.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloNemosLPPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloNemosLPPlus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloNemosLPPlus.FlatAppearance.BorderSize = 0
        Me.BtnModeloNemosLPPlus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosLPPlus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosLPPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloNemosLPPlus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloNemosLPPlus.Image = CType(resources.GetObject("BtnModeloNemosLPPlus.Image"), System.Drawing.Image)
        Me.BtnModeloNemosLPPlus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloNemosLPPlus.Location = New System.Drawing.Point(5, 425)
        Me.BtnModeloNemosLPPlus.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloNemosLPPlus.Name = "BtnModeloNemosLPPlus"
        Me.BtnModeloNemosLPPlus.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloNemosLPPlus.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloNemosLPPlus.TabIndex = 38
        Me.BtnModeloNemosLPPlus.UseVisualStyleBackColor = False
        '
        'BtnModeloNemosLP
        '
        Me.BtnModeloNemosLP.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnModeloNemosLP.BackgroundImage = CType(resources.GetObject("BtnModeloNemosLP.BackgroundImage"), System.Drawing.Image)
        Me.BtnModeloNemosLP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModeloNemosLP.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.BtnModeloNemosLP.FlatAppearance.BorderSize = 0
        Me.BtnModeloNemosLP.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosLP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.BtnModeloNemosLP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnModeloNemosLP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.BtnModeloNemosLP.Image = CType(resources.GetObject("BtnModeloNemosLP.Image"), System.Drawing.Image)
        Me.BtnModeloNemosLP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnModeloNemosLP.Location = New System.Drawing.Point(5, 455)
        Me.BtnModeloNemosLP.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnModeloNemosLP.Name = "BtnModeloNemosLP"
        Me.BtnModeloNemosLP.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.BtnModeloNemosLP.Size = New System.Drawing.Size(245, 30)
        Me.BtnModeloNemosLP.TabIndex = 32
        Me.BtnModeloNemosLP.UseVisualStyleBackColor = False
        '
        'PanelSuperBoton
        '
        Me.PanelSuperBoton.AutoSize = True
        Me.PanelSuperBoton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelSuperBoton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelSuperBoton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelSuperBoton.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSuperBoton.Controls.Add(Me.PanelNavegacionCategoria)
        Me.PanelSuperBoton.Controls.Add(Me.PanelLineasCategoriaAsubcategoria)
        Me.PanelSuperBoton.Controls.Add(Me.PanelLineaHorizonalSubcategoria)
        Me.PanelSuperBoton.Controls.Add(Me.PanelNavegacionSubcategoria)
        Me.PanelSuperBoton.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanelSuperBoton.Location = New System.Drawing.Point(0, 44)
        Me.PanelSuperBoton.MinimumSize = New System.Drawing.Size(2, 140)
        Me.PanelSuperBoton.Name = "PanelSuperBoton"
        Me.PanelSuperBoton.Padding = New System.Windows.Forms.Padding(10, 0, 10, 10)
        Me.PanelSuperBoton.Size = New System.Drawing.Size(502, 147)
        Me.PanelSuperBoton.TabIndex = 27
        Me.PanelSuperBoton.Visible = False
        '
        'PanelNavegacionCategoria
        '
        Me.PanelNavegacionCategoria.AutoSize = True
        Me.PanelNavegacionCategoria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelNavegacionCategoria.BackColor = System.Drawing.Color.Transparent
        Me.PanelNavegacionCategoria.Controls.Add(Me.BtnGeneral)
        Me.PanelNavegacionCategoria.Controls.Add(Me.BtnEntradasSalidas)
        Me.PanelNavegacionCategoria.Controls.Add(Me.BtnTemporizadores)
        Me.PanelNavegacionCategoria.Controls.Add(Me.BtnDiagnostico)
        Me.PanelNavegacionCategoria.Location = New System.Drawing.Point(10, 0)
        Me.PanelNavegacionCategoria.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelNavegacionCategoria.Name = "PanelNavegacionCategoria"
        Me.PanelNavegacionCategoria.Padding = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.PanelNavegacionCategoria.Size = New System.Drawing.Size(480, 70)
        Me.PanelNavegacionCategoria.TabIndex = 20
        Me.PanelNavegacionCategoria.Visible = False
        '
        'BtnGeneral
        '
        Me.BtnGeneral.BackColor = System.Drawing.Color.Transparent
        Me.BtnGeneral.BackgroundImage = CType(resources.GetObject("BtnGeneral.BackgroundImage"), System.Drawing.Image)
        Me.BtnGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGeneral.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.BtnGeneral.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnGeneral.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGeneral.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGeneral.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.BtnGeneral.Image = CType(resources.GetObject("BtnGeneral.Image"), System.Drawing.Image)
        Me.BtnGeneral.Location = New System.Drawing.Point(0, 10)
        Me.BtnGeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnGeneral.Name = "BtnGeneral"
        Me.BtnGeneral.Size = New System.Drawing.Size(120, 60)
        Me.BtnGeneral.TabIndex = 13
        Me.BtnGeneral.Text = "General"
        Me.BtnGeneral.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGeneral.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnGeneral.UseVisualStyleBackColor = False
        '
        'BtnEntradasSalidas
        '
        Me.BtnEntradasSalidas.BackColor = System.Drawing.Color.Transparent
        Me.BtnEntradasSalidas.BackgroundImage = CType(resources.GetObject("BtnEntradasSalidas.BackgroundImage"), System.Drawing.Image)
        Me.BtnEntradasSalidas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEntradasSalidas.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.BtnEntradasSalidas.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnEntradasSalidas.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnEntradasSalidas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEntradasSalidas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEntradasSalidas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.BtnEntradasSalidas.Image = CType(resources.GetObject("BtnEntradasSalidas.Image"), System.Drawing.Image)
        Me.BtnEntradasSalidas.Location = New System.Drawing.Point(120, 10)
        Me.BtnEntradasSalidas.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnEntradasSalidas.Name = "BtnEntradasSalidas"
        Me.BtnEntradasSalidas.Size = New System.Drawing.Size(120, 60)
        Me.BtnEntradasSalidas.TabIndex = 15
        Me.BtnEntradasSalidas.Text = "Entradas y salidas"
        Me.BtnEntradasSalidas.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEntradasSalidas.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnEntradasSalidas.UseVisualStyleBackColor = False
        '
        'BtnTemporizadores
        '
        Me.BtnTemporizadores.BackColor = System.Drawing.Color.Transparent
        Me.BtnTemporizadores.BackgroundImage = CType(resources.GetObject("BtnTemporizadores.BackgroundImage"), System.Drawing.Image)
        Me.BtnTemporizadores.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTemporizadores.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.BtnTemporizadores.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnTemporizadores.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnTemporizadores.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTemporizadores.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTemporizadores.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.BtnTemporizadores.Image = CType(resources.GetObject("BtnTemporizadores.Image"), System.Drawing.Image)
        Me.BtnTemporizadores.Location = New System.Drawing.Point(240, 10)
        Me.BtnTemporizadores.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnTemporizadores.Name = "BtnTemporizadores"
        Me.BtnTemporizadores.Size = New System.Drawing.Size(120, 60)
        Me.BtnTemporizadores.TabIndex = 17
        Me.BtnTemporizadores.Text = "Temporizadores"
        Me.BtnTemporizadores.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnTemporizadores.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnTemporizadores.UseVisualStyleBackColor = False
        '
        'BtnDiagnostico
        '
        Me.BtnDiagnostico.BackColor = System.Drawing.Color.Transparent
        Me.BtnDiagnostico.BackgroundImage = CType(resources.GetObject("BtnDiagnostico.BackgroundImage"), System.Drawing.Image)
        Me.BtnDiagnostico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDiagnostico.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.BtnDiagnostico.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnDiagnostico.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BtnDiagnostico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDiagnostico.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDiagnostico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.BtnDiagnostico.Image = CType(resources.GetObject("BtnDiagnostico.Image"), System.Drawing.Image)
        Me.BtnDiagnostico.Location = New System.Drawing.Point(360, 10)
        Me.BtnDiagnostico.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnDiagnostico.Name = "BtnDiagnostico"
        Me.BtnDiagnostico.Size = New System.Drawing.Size(120, 60)
        Me.BtnDiagnostico.TabIndex = 18
        Me.BtnDiagnostico.Text = "Diagnóstico"
        Me.BtnDiagnostico.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnDiagnostico.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnDiagnostico.UseVisualStyleBackColor = False
        '
        'PanelLineasCategoriaAsubcategoria
        '
        Me.PanelLineasCategoriaAsubcategoria.AutoSize = True
        Me.PanelLineasCategoriaAsubcategoria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelLineasCategoriaAsubcategoria.BackColor = System.Drawing.Color.Transparent
        Me.PanelLineasCategoriaAsubcategoria.Controls.Add(Me.LineaGeneral)
        Me.PanelLineasCategoriaAsubcategoria.Controls.Add(Me.LineaEntradasSalidas)
        Me.PanelLineasCategoriaAsubcategoria.Controls.Add(Me.LineaTemporizadores)
        Me.PanelLineasCategoriaAsubcategoria.Controls.Add(Me.LineaDiagnostico)
        Me.PanelLineasCategoriaAsubcategoria.Location = New System.Drawing.Point(10, 70)
        Me.PanelLineasCategoriaAsubcategoria.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelLineasCategoriaAsubcategoria.MaximumSize = New System.Drawing.Size(0, 60)
        Me.PanelLineasCategoriaAsubcategoria.MinimumSize = New System.Drawing.Size(480, 20)
        Me.PanelLineasCategoriaAsubcategoria.Name = "PanelLineasCategoriaAsubcategoria"
        Me.PanelLineasCategoriaAsubcategoria.Size = New System.Drawing.Size(480, 20)
        Me.PanelLineasCategoriaAsubcategoria.TabIndex = 26
        '
        'LineaGeneral
        '
        Me.LineaGeneral.BackColor = System.Drawing.Color.Transparent
        Me.LineaGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LineaGeneral.Location = New System.Drawing.Point(0, 0)
        Me.LineaGeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.LineaGeneral.Name = "LineaGeneral"
        Me.LineaGeneral.Size = New System.Drawing.Size(120, 20)
        Me.LineaGeneral.TabIndex = 0
        '
        'LineaEntradasSalidas
        '
        Me.LineaEntradasSalidas.BackColor = System.Drawing.Color.Transparent
        Me.LineaEntradasSalidas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LineaEntradasSalidas.Location = New System.Drawing.Point(120, 0)
        Me.LineaEntradasSalidas.Margin = New System.Windows.Forms.Padding(0)
        Me.LineaEntradasSalidas.Name = "LineaEntradasSalidas"
        Me.LineaEntradasSalidas.Size = New System.Drawing.Size(120, 20)
        Me.LineaEntradasSalidas.TabIndex = 1
        '
        'LineaTemporizadores
        '
        Me.LineaTemporizadores.BackColor = System.Drawing.Color.Transparent
        Me.LineaTemporizadores.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LineaTemporizadores.Location = New System.Drawing.Point(240, 0)
        Me.LineaTemporizadores.Margin = New System.Windows.Forms.Padding(0)
        Me.LineaTemporizadores.Name = "LineaTemporizadores"
        Me.LineaTemporizadores.Size = New System.Drawing.Size(120, 20)
        Me.LineaTemporizadores.TabIndex = 2
        '
        'LineaDiagnostico
        '
        Me.LineaDiagnostico.BackColor = System.Drawing.Color.Transparent
        Me.LineaDiagnostico.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.LineaDiagnostico.Location = New System.Drawing.Point(360, 0)
        Me.LineaDiagnostico.Margin = New System.Windows.Forms.Padding(0)
        Me.LineaDiagnostico.Name = "LineaDiagnostico"
        Me.LineaDiagnostico.Size = New System.Drawing.Size(120, 20)
        Me.LineaDiagnostico.TabIndex = 3
        '
        'PanelLineaHorizonalSubcategoria
        '
        Me.PanelLineaHorizonalSubcategoria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelLineaHorizonalSubcategoria.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.PanelLineaHorizonalSubcategoria.Location = New System.Drawing.Point(10, 90)
        Me.PanelLineaHorizonalSubcategoria.Margin = New System.Windows.Forms.Padding(0, 0, 0, 14)
        Me.PanelLineaHorizonalSubcategoria.MaximumSize = New System.Drawing.Size(0, 60)
        Me.PanelLineaHorizonalSubcategoria.MinimumSize = New System.Drawing.Size(480, 1)
        Me.PanelLineaHorizonalSubcategoria.Name = "PanelLineaHorizonalSubcategoria"
        Me.PanelLineaHorizonalSubcategoria.Size = New System.Drawing.Size(480, 1)
        Me.PanelLineaHorizonalSubcategoria.TabIndex = 25
        '
        'PanelNavegacionSubcategoria
        '
        Me.PanelNavegacionSubcategoria.AutoSize = True
        Me.PanelNavegacionSubcategoria.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelNavegacionSubcategoria.BackColor = System.Drawing.Color.Transparent
        Me.PanelNavegacionSubcategoria.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNavegacionSubcategoria.Location = New System.Drawing.Point(10, 105)
        Me.PanelNavegacionSubcategoria.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelNavegacionSubcategoria.MaximumSize = New System.Drawing.Size(480, 0)
        Me.PanelNavegacionSubcategoria.MinimumSize = New System.Drawing.Size(480, 30)
        Me.PanelNavegacionSubcategoria.Name = "PanelNavegacionSubcategoria"
        Me.PanelNavegacionSubcategoria.Size = New System.Drawing.Size(480, 30)
        Me.PanelNavegacionSubcategoria.TabIndex = 24
        '
        'DoubleBufferFlowLayoutPanel1
        '
        Me.DoubleBufferFlowLayoutPanel1.AutoSize = True
        Me.DoubleBufferFlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DoubleBufferFlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.DoubleBufferFlowLayoutPanel1.Location = New System.Drawing.Point(774, 212)
        Me.DoubleBufferFlowLayoutPanel1.Name = "DoubleBufferFlowLayoutPanel1"
        Me.DoubleBufferFlowLayoutPanel1.Size = New System.Drawing.Size(0, 0)
        Me.DoubleBufferFlowLayoutPanel1.TabIndex = 31
        Me.DoubleBufferFlowLayoutPanel1.Visible = False
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1200, 640)
        Me.Controls.Add(Me.Linea2)
        Me.Controls.Add(Me.PanelIdioma)
        Me.Controls.Add(Me.SuperBotonDisabled)
        Me.Controls.Add(Me.SuperBotonEnabled)
        Me.Controls.Add(Me.PictureBoxBorde)
        Me.Controls.Add(Me.PanelIndices)
        Me.Controls.Add(Me.PanelSelectorRangoIndices)
        Me.Controls.Add(Me.ImagenEngranaje)
        Me.Controls.Add(Me.ImagenAyuda)
        Me.Controls.Add(Me.ImagenCerrarAyuda)
        Me.Controls.Add(Me.BtnPatronSubtituloIndice)
        Me.Controls.Add(Me.BtnPatronIndice)
        Me.Controls.Add(Me.ImagenLineaCategoriaAsubcategoria)
        Me.Controls.Add(Me.BtnPatronRangoIndices)
        Me.Controls.Add(Me.BtnPatronNavegacionSubcategoria)
        Me.Controls.Add(Me.PanelModelo)
        Me.Controls.Add(Me.PanelSuperBoton)
        Me.Controls.Add(Me.PanelEstado)
        Me.Controls.Add(Me.SuperBoton)
        Me.Controls.Add(Me.PanelCabecera)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LabelMensajeAyuda)
        Me.Controls.Add(Me.DoubleBufferFlowLayoutPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "Principal"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCabecera.ResumeLayout(False)
        CType(Me.LogoRaltefen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEstado.ResumeLayout(False)
        Me.PanelEstado.PerformLayout()
        CType(Me.LogoRaltefenFoco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoCymeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoVoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenLineaCategoriaAsubcategoria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenCerrarAyuda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAyuda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenEngranaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBorde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelIdioma.ResumeLayout(False)
        Me.PanelIdioma.PerformLayout()
        Me.PanelIndices.ResumeLayout(False)
        Me.PanelIndices.PerformLayout()
        Me.PanelModelo.ResumeLayout(False)
        Me.PanelSuperBoton.ResumeLayout(False)
        Me.PanelSuperBoton.PerformLayout()
        Me.PanelNavegacionCategoria.ResumeLayout(False)
        Me.PanelLineasCategoriaAsubcategoria.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
