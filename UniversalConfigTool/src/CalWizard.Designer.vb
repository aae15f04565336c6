Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalWizard))
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.FrameCalProccess = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelXLo = New System.Windows.Forms.Label()
        Me.LabelXHi = New System.Windows.Forms.Label()
        Me.LabelYLo = New System.Windows.Forms.Label()
        Me.LabelYHi = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ButtonRefresh = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonIE = New System.Windows.Forms.Button()
        Me.ButtonFE = New System.Windows.Forms.Button()
        Me.MeasDisp = New System.Windows.Forms.Label()
        Me.LabelMeas = New System.Windows.Forms.Label()
        Me.ButtonWrite = New System.Windows.Forms.Button()
        Me.TextBoxRef = New System.Windows.Forms.TextBox()
        Me.LabelRef = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButQuit = New System.Windows.Forms.Button()
        Me.FrameIns = New System.Windows.Forms.GroupBox()
        Me.Ins2 = New System.Windows.Forms.Label()
        Me.Ins3 = New System.Windows.Forms.Label()
        Me.Ins1 = New System.Windows.Forms.Label()
        Me.Ins4 = New System.Windows.Forms.Label()
        Me.Ins5 = New System.Windows.Forms.Label()
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.FrameCalProccess.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarraTituloVentana.SuspendLayout()
        Me.FrameIns.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameIns)
        Me.PanelContenedorFormulario.Controls.Add(Me.ButQuit)
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameCalProccess)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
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
        Me.FrameCalProccess.Controls.Add(Me.Panel1)
        Me.FrameCalProccess.Controls.Add(Me.ButtonRefresh)
        Me.FrameCalProccess.Controls.Add(Me.PictureBox2)
        Me.FrameCalProccess.Controls.Add(Me.ButtonIE)
        Me.FrameCalProccess.Controls.Add(Me.ButtonFE)
        Me.FrameCalProccess.Controls.Add(Me.MeasDisp)
        Me.FrameCalProccess.Controls.Add(Me.LabelMeas)
        Me.FrameCalProccess.Controls.Add(Me.ButtonWrite)
        Me.FrameCalProccess.Controls.Add(Me.TextBoxRef)
        Me.FrameCalProccess.Controls.Add(Me.LabelRef)
        Me.FrameCalProccess.Controls.Add(Me.PictureBox1)
        Me.FrameCalProccess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameCalProccess.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCalProccess.ForeColor = System.Drawing.Color.White
        Me.FrameCalProccess.Location = New System.Drawing.Point(11, 134)
        Me.FrameCalProccess.Name = "FrameCalProccess"
        Me.FrameCalProccess.Size = New System.Drawing.Size(306, 273)
        Me.FrameCalProccess.TabIndex = 440
        Me.FrameCalProccess.TabStop = False
        Me.FrameCalProccess.Text = "Proceso de calibracion"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Panel1.Controls.Add(Me.LabelXLo)
        Me.Panel1.Controls.Add(Me.LabelXHi)
        Me.Panel1.Controls.Add(Me.LabelYLo)
        Me.Panel1.Controls.Add(Me.LabelYHi)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(138, 74)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 138)
        Me.Panel1.TabIndex = 466
        '
        'LabelXLo
        '
        Me.LabelXLo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXLo.Location = New System.Drawing.Point(43, 116)
        Me.LabelXLo.Name = "LabelXLo"
        Me.LabelXLo.Size = New System.Drawing.Size(42, 20)
        Me.LabelXLo.TabIndex = 470
        Me.LabelXLo.Text = "0"
        '
        'LabelXHi
        '
        Me.LabelXHi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXHi.Location = New System.Drawing.Point(96, 116)
        Me.LabelXHi.Name = "LabelXHi"
        Me.LabelXHi.Size = New System.Drawing.Size(42, 20)
        Me.LabelXHi.TabIndex = 469
        Me.LabelXHi.Text = "0"
        Me.LabelXHi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelYLo
        '
        Me.LabelYLo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYLo.Location = New System.Drawing.Point(0, 97)
        Me.LabelYLo.Name = "LabelYLo"
        Me.LabelYLo.Size = New System.Drawing.Size(39, 20)
        Me.LabelYLo.TabIndex = 468
        Me.LabelYLo.Text = "0"
        Me.LabelYLo.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelYHi
        '
        Me.LabelYHi.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelYHi.Location = New System.Drawing.Point(0, 18)
        Me.LabelYHi.Name = "LabelYHi"
        Me.LabelYHi.Size = New System.Drawing.Size(39, 20)
        Me.LabelYHi.TabIndex = 467
        Me.LabelYHi.Text = "0"
        Me.LabelYHi.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(40, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(97, 97)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 466
        Me.PictureBox3.TabStop = False
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonRefresh.BackgroundImage = CType(resources.GetObject("ButtonRefresh.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRefresh.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRefresh.FlatAppearance.BorderSize = 0
        Me.ButtonRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRefresh.ForeColor = System.Drawing.Color.White
        Me.ButtonRefresh.Location = New System.Drawing.Point(195, 19)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(83, 42)
        Me.ButtonRefresh.TabIndex = 460
        Me.ButtonRefresh.Text = "Actualizar lectura"
        Me.ButtonRefresh.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(105, 167)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 459
        Me.PictureBox2.TabStop = False
        '
        'ButtonIE
        '
        Me.ButtonIE.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonIE.BackgroundImage = CType(resources.GetObject("ButtonIE.BackgroundImage"), System.Drawing.Image)
        Me.ButtonIE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonIE.Enabled = False
        Me.ButtonIE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonIE.FlatAppearance.BorderSize = 0
        Me.ButtonIE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonIE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonIE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonIE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIE.ForeColor = System.Drawing.Color.White
        Me.ButtonIE.Location = New System.Drawing.Point(18, 167)
        Me.ButtonIE.Name = "ButtonIE"
        Me.ButtonIE.Size = New System.Drawing.Size(83, 40)
        Me.ButtonIE.TabIndex = 456
        Me.ButtonIE.Text = "Ajustar inicio escala"
        Me.ButtonIE.UseVisualStyleBackColor = False
        '
        'ButtonFE
        '
        Me.ButtonFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonFE.BackgroundImage = CType(resources.GetObject("ButtonFE.BackgroundImage"), System.Drawing.Image)
        Me.ButtonFE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonFE.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonFE.FlatAppearance.BorderSize = 0
        Me.ButtonFE.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonFE.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonFE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFE.ForeColor = System.Drawing.Color.White
        Me.ButtonFE.Location = New System.Drawing.Point(18, 77)
        Me.ButtonFE.Name = "ButtonFE"
        Me.ButtonFE.Size = New System.Drawing.Size(83, 40)
        Me.ButtonFE.TabIndex = 455
        Me.ButtonFE.Text = "Ajustar fondo escala"
        Me.ButtonFE.UseVisualStyleBackColor = False
        '
        'MeasDisp
        '
        Me.MeasDisp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeasDisp.Location = New System.Drawing.Point(123, 19)
        Me.MeasDisp.Name = "MeasDisp"
        Me.MeasDisp.Size = New System.Drawing.Size(42, 20)
        Me.MeasDisp.TabIndex = 453
        Me.MeasDisp.Text = "0"
        '
        'LabelMeas
        '
        Me.LabelMeas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMeas.Location = New System.Drawing.Point(15, 19)
        Me.LabelMeas.Name = "LabelMeas"
        Me.LabelMeas.Size = New System.Drawing.Size(107, 20)
        Me.LabelMeas.TabIndex = 452
        Me.LabelMeas.Text = "Lectura actual:"
        Me.LabelMeas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonWrite
        '
        Me.ButtonWrite.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonWrite.BackgroundImage = CType(resources.GetObject("ButtonWrite.BackgroundImage"), System.Drawing.Image)
        Me.ButtonWrite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWrite.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWrite.FlatAppearance.BorderSize = 0
        Me.ButtonWrite.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWrite.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWrite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWrite.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWrite.ForeColor = System.Drawing.Color.White
        Me.ButtonWrite.Location = New System.Drawing.Point(18, 224)
        Me.ButtonWrite.Name = "ButtonWrite"
        Me.ButtonWrite.Size = New System.Drawing.Size(270, 36)
        Me.ButtonWrite.TabIndex = 449
        Me.ButtonWrite.Text = "Escribir calibracion"
        Me.ButtonWrite.UseVisualStyleBackColor = False
        '
        'TextBoxRef
        '
        Me.TextBoxRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextBoxRef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxRef.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRef.ForeColor = System.Drawing.Color.White
        Me.TextBoxRef.Location = New System.Drawing.Point(123, 39)
        Me.TextBoxRef.MaxLength = 7
        Me.TextBoxRef.Name = "TextBoxRef"
        Me.TextBoxRef.Size = New System.Drawing.Size(42, 23)
        Me.TextBoxRef.TabIndex = 451
        Me.TextBoxRef.Text = "0"
        '
        'LabelRef
        '
        Me.LabelRef.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRef.Location = New System.Drawing.Point(48, 41)
        Me.LabelRef.Name = "LabelRef"
        Me.LabelRef.Size = New System.Drawing.Size(74, 20)
        Me.LabelRef.TabIndex = 450
        Me.LabelRef.Text = "Valor real:"
        Me.LabelRef.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(105, 77)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 458
        Me.PictureBox1.TabStop = False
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
        Me.TituloVentana.Location = New System.Drawing.Point(74, 3)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(156, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Asistente calibracion"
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
        Me.ButQuit.Location = New System.Drawing.Point(111, 413)
        Me.ButQuit.Name = "ButQuit"
        Me.ButQuit.Size = New System.Drawing.Size(104, 29)
        Me.ButQuit.TabIndex = 441
        Me.ButQuit.Text = "Salir"
        Me.ButQuit.UseVisualStyleBackColor = False
        '
        'FrameIns
        '
        Me.FrameIns.BackColor = System.Drawing.Color.Transparent
        Me.FrameIns.BackgroundImage = CType(resources.GetObject("FrameIns.BackgroundImage"), System.Drawing.Image)
        Me.FrameIns.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameIns.Controls.Add(Me.Ins5)
        Me.FrameIns.Controls.Add(Me.Ins4)
        Me.FrameIns.Controls.Add(Me.Ins2)
        Me.FrameIns.Controls.Add(Me.Ins3)
        Me.FrameIns.Controls.Add(Me.Ins1)
        Me.FrameIns.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameIns.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameIns.ForeColor = System.Drawing.Color.White
        Me.FrameIns.Location = New System.Drawing.Point(11, 27)
        Me.FrameIns.Name = "FrameIns"
        Me.FrameIns.Size = New System.Drawing.Size(306, 101)
        Me.FrameIns.TabIndex = 442
        Me.FrameIns.TabStop = False
        Me.FrameIns.Text = "Instrucciones"
        '
        'Ins2
        '
        Me.Ins2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ins2.Location = New System.Drawing.Point(18, 31)
        Me.Ins2.Name = "Ins2"
        Me.Ins2.Size = New System.Drawing.Size(270, 15)
        Me.Ins2.TabIndex = 482
        Me.Ins2.Text = "2. Actualice la lectura (solo Nemos)"
        '
        'Ins3
        '
        Me.Ins3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ins3.Location = New System.Drawing.Point(18, 46)
        Me.Ins3.Name = "Ins3"
        Me.Ins3.Size = New System.Drawing.Size(270, 15)
        Me.Ins3.TabIndex = 481
        Me.Ins3.Text = "3. Introduzca el valor real"
        '
        'Ins1
        '
        Me.Ins1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ins1.Location = New System.Drawing.Point(18, 16)
        Me.Ins1.Name = "Ins1"
        Me.Ins1.Size = New System.Drawing.Size(270, 15)
        Me.Ins1.TabIndex = 480
        Me.Ins1.Text = "1. Lea la configuracion del dispositivo"
        '
        'Ins4
        '
        Me.Ins4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ins4.Location = New System.Drawing.Point(18, 61)
        Me.Ins4.Name = "Ins4"
        Me.Ins4.Size = New System.Drawing.Size(270, 15)
        Me.Ins4.TabIndex = 483
        Me.Ins4.Text = "4. Clique ajustar fondo/inicio escala"
        '
        'Ins5
        '
        Me.Ins5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ins5.Location = New System.Drawing.Point(18, 76)
        Me.Ins5.Name = "Ins5"
        Me.Ins5.Size = New System.Drawing.Size(270, 15)
        Me.Ins5.TabIndex = 484
        Me.Ins5.Text = "5. Escriba la calibracion"
        '
        'CalWizard
        '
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
        Me.Name = "CalWizard"
        Me.ShowInTaskbar = False
        Me.Text = "Clave de acceso"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.FrameCalProccess.ResumeLayout(False)
        Me.FrameCalProccess.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.FrameIns.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelContenedorFormulario As Panel
    Friend WithEvents BarraTituloVentana As Panel
    Friend WithEvents TituloVentana As Label
    Friend WithEvents BtnCerrar As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents FrameCalProccess As GroupBox
    Friend WithEvents ButtonWrite As Button
    Friend WithEvents TextBoxRef As TextBox
    Friend WithEvents LabelRef As Label
    Friend WithEvents LabelMeas As Label
    Friend WithEvents MeasDisp As Label
    Friend WithEvents ButtonIE As Button
    Friend WithEvents ButtonFE As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ButtonRefresh As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelXLo As Label
    Friend WithEvents LabelXHi As Label
    Friend WithEvents LabelYLo As Label
    Friend WithEvents LabelYHi As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ButQuit As Button
    Friend WithEvents FrameIns As GroupBox
    Friend WithEvents Ins2 As Label
    Friend WithEvents Ins3 As Label
    Friend WithEvents Ins1 As Label
    Friend WithEvents Ins4 As Label
    Friend WithEvents Ins5 As Label
End Class
End Namespace
