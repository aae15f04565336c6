Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class E_Digital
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Digital))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FrameInterface = New System.Windows.Forms.GroupBox()
        Me.Int_NC = New UniversalConfigTool.CustomRadioButton()
        Me.Int_NA = New UniversalConfigTool.CustomRadioButton()
        Me.FrameNombre = New System.Windows.Forms.GroupBox()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.GroupBoxDIAF = New System.Windows.Forms.GroupBox()
        Me.NoticeD3 = New System.Windows.Forms.Label()
        Me.NoticeD2 = New System.Windows.Forms.Label()
        Me.CheckD3 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckD2 = New UniversalConfigTool.CustomCheckBox()
        Me.FrameAcciones = New System.Windows.Forms.GroupBox()
        Me.BotonBajo = New System.Windows.Forms.Button()
        Me.BotonAlto = New System.Windows.Forms.Button()
        Me.FrameConsigna = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Rearm = New System.Windows.Forms.TextBox()
        Me.Persist = New System.Windows.Forms.TextBox()
        Me.Ayuda = New System.Windows.Forms.GroupBox()
        Me.Help = New System.Windows.Forms.TextBox()
        Me.FrameAlarma = New System.Windows.Forms.GroupBox()
        Me.FrameFlag = New System.Windows.Forms.GroupBox()
        Me.FlagCombo = New System.Windows.Forms.ComboBox()
        Me.LabelFlag = New System.Windows.Forms.Label()
        Me.FrameHorario = New System.Windows.Forms.GroupBox()
        Me.LabelFinal = New System.Windows.Forms.Label()
        Me.HorarioHabil = New UniversalConfigTool.CustomCheckBox()
        Me.CheckDom = New UniversalConfigTool.CustomCheckBox()
        Me.CheckSab = New UniversalConfigTool.CustomCheckBox()
        Me.HoraFinal = New UniversalConfigTool.CustomDateTimePicker()
        Me.CheckVie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckJue = New UniversalConfigTool.CustomCheckBox()
        Me.HoraInicio = New UniversalConfigTool.CustomDateTimePicker()
        Me.CheckMie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckMar = New UniversalConfigTool.CustomCheckBox()
        Me.LabelInicio = New System.Windows.Forms.Label()
        Me.CheckLun = New UniversalConfigTool.CustomCheckBox()
        Me.ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox()
        Me.ReenvHabil = New UniversalConfigTool.CustomCheckBox()
        Me.RestHabil = New UniversalConfigTool.CustomCheckBox()
        Me.AlarmaHabil = New UniversalConfigTool.CustomCheckBox()
        Me.FrameTexto = New System.Windows.Forms.GroupBox()
        Me.TextoAlarma = New System.Windows.Forms.TextBox()
        Me.FrameNotificacion = New System.Windows.Forms.GroupBox()
        Me.NotNone = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSSMS = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRS = New UniversalConfigTool.CustomRadioButton()
        Me.NotVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotSMS = New UniversalConfigTool.CustomRadioButton()
        Me.Config3 = New UniversalConfigTool.CustomRadioButton()
        Me.Config2 = New UniversalConfigTool.CustomRadioButton()
        Me.Config1 = New UniversalConfigTool.CustomRadioButton()
        Me.Config0 = New UniversalConfigTool.CustomRadioButton()
        Me.ButtonNameWiz = New System.Windows.Forms.Button()
        Me.FrameInterface.SuspendLayout()
        Me.FrameNombre.SuspendLayout()
        Me.GroupBoxDIAF.SuspendLayout()
        Me.FrameAcciones.SuspendLayout()
        Me.FrameConsigna.SuspendLayout()
        Me.Ayuda.SuspendLayout()
        Me.FrameAlarma.SuspendLayout()
        Me.FrameFlag.SuspendLayout()
        Me.FrameHorario.SuspendLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameTexto.SuspendLayout()
        Me.FrameNotificacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameInterface
        '
        Me.FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.FrameInterface.BackgroundImage = CType(resources.GetObject("FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameInterface.Controls.Add(Me.Int_NC)
        Me.FrameInterface.Controls.Add(Me.Int_NA)
        Me.FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameInterface.ForeColor = System.Drawing.Color.White
        Me.FrameInterface.Location = New System.Drawing.Point(20, 18)
        Me.FrameInterface.Name = "FrameInterface"
        Me.FrameInterface.Size = New System.Drawing.Size(141, 57)
        Me.FrameInterface.TabIndex = 16
        Me.FrameInterface.TabStop = False
        Me.FrameInterface.Text = "Modo"
        '
        'Int_NC
        '
        Me.Int_NC.AutoSize = True
        Me.Int_NC.BackColor = System.Drawing.Color.Transparent
        Me.Int_NC.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_NC.FillImage = Nothing
        Me.Int_NC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_NC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_NC.Location = New System.Drawing.Point(9, 33)
        Me.Int_NC.Name = "Int_NC"
        Me.Int_NC.Size = New System.Drawing.Size(47, 19)
        Me.Int_NC.TabIndex = 9
        Me.Int_NC.Text = "N.C."
        Me.Int_NC.UseVisualStyleBackColor = True
        '
        'Int_NA
        '
        Me.Int_NA.AutoSize = True
        Me.Int_NA.BackColor = System.Drawing.Color.Transparent
        Me.Int_NA.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_NA.FillImage = Nothing
        Me.Int_NA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_NA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_NA.Location = New System.Drawing.Point(9, 14)
        Me.Int_NA.Name = "Int_NA"
        Me.Int_NA.Size = New System.Drawing.Size(47, 19)
        Me.Int_NA.TabIndex = 8
        Me.Int_NA.Text = "N.A."
        Me.Int_NA.UseVisualStyleBackColor = True
        '
        'FrameNombre
        '
        Me.FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.FrameNombre.BackgroundImage = CType(resources.GetObject("FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameNombre.Controls.Add(Me.ButtonNameWiz)
        Me.FrameNombre.Controls.Add(Me.Nombre)
        Me.FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameNombre.ForeColor = System.Drawing.Color.White
        Me.FrameNombre.Location = New System.Drawing.Point(177, 18)
        Me.FrameNombre.Name = "FrameNombre"
        Me.FrameNombre.Size = New System.Drawing.Size(299, 57)
        Me.FrameNombre.TabIndex = 17
        Me.FrameNombre.TabStop = False
        Me.FrameNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre.ForeColor = System.Drawing.Color.White
        Me.Nombre.Location = New System.Drawing.Point(18, 21)
        Me.Nombre.MaxLength = 31
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(264, 23)
        Me.Nombre.TabIndex = 0
        '
        'GroupBoxDIAF
        '
        Me.GroupBoxDIAF.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDIAF.BackgroundImage = CType(resources.GetObject("GroupBoxDIAF.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxDIAF.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxDIAF.Controls.Add(Me.NoticeD3)
        Me.GroupBoxDIAF.Controls.Add(Me.NoticeD2)
        Me.GroupBoxDIAF.Controls.Add(Me.CheckD3)
        Me.GroupBoxDIAF.Controls.Add(Me.CheckD2)
        Me.GroupBoxDIAF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxDIAF.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDIAF.ForeColor = System.Drawing.Color.White
        Me.GroupBoxDIAF.Location = New System.Drawing.Point(774, 290)
        Me.GroupBoxDIAF.Name = "GroupBoxDIAF"
        Me.GroupBoxDIAF.Size = New System.Drawing.Size(390, 126)
        Me.GroupBoxDIAF.TabIndex = 19
        Me.GroupBoxDIAF.TabStop = False
        Me.GroupBoxDIAF.Text = "Funciones alternativas en entradas digitales"
        Me.GroupBoxDIAF.Visible = False
        '
        'NoticeD3
        '
        Me.NoticeD3.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoticeD3.Location = New System.Drawing.Point(38, 88)
        Me.NoticeD3.Name = "NoticeD3"
        Me.NoticeD3.Size = New System.Drawing.Size(338, 31)
        Me.NoticeD3.TabIndex = 12
        Me.NoticeD3.Text = "Permite la comunicación con sondas digitales modelo Y100, STDV01 y STDV02."
        '
        'NoticeD2
        '
        Me.NoticeD2.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoticeD2.Location = New System.Drawing.Point(38, 39)
        Me.NoticeD2.Name = "NoticeD2"
        Me.NoticeD2.Size = New System.Drawing.Size(338, 24)
        Me.NoticeD2.TabIndex = 11
        Me.NoticeD2.Text = "Alimentación para sonda capacitiva F100."
        '
        'CheckD3
        '
        Me.CheckD3.BackColor = System.Drawing.Color.Transparent
        Me.CheckD3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckD3.FillImage = Nothing
        Me.CheckD3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckD3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckD3.Location = New System.Drawing.Point(15, 72)
        Me.CheckD3.Name = "CheckD3"
        Me.CheckD3.Size = New System.Drawing.Size(400, 20)
        Me.CheckD3.TabIndex = 10
        Me.CheckD3.Text = "Habilitar comunicación digital en entrada digital 3"
        Me.CheckD3.UseVisualStyleBackColor = True
        '
        'CheckD2
        '
        Me.CheckD2.BackColor = System.Drawing.Color.Transparent
        Me.CheckD2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckD2.FillImage = Nothing
        Me.CheckD2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckD2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckD2.Location = New System.Drawing.Point(15, 22)
        Me.CheckD2.Name = "CheckD2"
        Me.CheckD2.Size = New System.Drawing.Size(400, 20)
        Me.CheckD2.TabIndex = 9
        Me.CheckD2.Text = "Habilitar salida 3v en entrada digital 2"
        Me.CheckD2.UseVisualStyleBackColor = True
        '
        'FrameAcciones
        '
        Me.FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.FrameAcciones.Controls.Add(Me.BotonBajo)
        Me.FrameAcciones.Controls.Add(Me.BotonAlto)
        Me.FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.FrameAcciones.Name = "FrameAcciones"
        Me.FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.FrameAcciones.TabIndex = 7
        Me.FrameAcciones.TabStop = False
        Me.FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'BotonBajo
        '
        Me.BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonBajo.BackgroundImage = CType(resources.GetObject("BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonBajo.FlatAppearance.BorderSize = 0
        Me.BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonBajo.Location = New System.Drawing.Point(22, 71)
        Me.BotonBajo.Name = "BotonBajo"
        Me.BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.BotonBajo.TabIndex = 2
        Me.BotonBajo.Text = "Valor bajo"
        Me.BotonBajo.UseVisualStyleBackColor = False
        '
        'BotonAlto
        '
        Me.BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonAlto.BackgroundImage = CType(resources.GetObject("BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonAlto.FlatAppearance.BorderSize = 0
        Me.BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonAlto.Location = New System.Drawing.Point(22, 27)
        Me.BotonAlto.Name = "BotonAlto"
        Me.BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.BotonAlto.TabIndex = 0
        Me.BotonAlto.Text = "Valor alto"
        Me.BotonAlto.UseVisualStyleBackColor = False
        '
        'FrameConsigna
        '
        Me.FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.FrameConsigna.Controls.Add(Me.Label100)
        Me.FrameConsigna.Controls.Add(Me.Label7)
        Me.FrameConsigna.Controls.Add(Me.Rearm)
        Me.FrameConsigna.Controls.Add(Me.Persist)
        Me.FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.FrameConsigna.Name = "FrameConsigna"
        Me.FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.FrameConsigna.TabIndex = 6
        Me.FrameConsigna.TabStop = False
        Me.FrameConsigna.Text = "Parámetros de consigna"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(19, 74)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 15)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "Rearme:"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Persist:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Rearm
        '
        Me.Rearm.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Rearm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rearm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rearm.ForeColor = System.Drawing.Color.White
        Me.Rearm.Location = New System.Drawing.Point(84, 70)
        Me.Rearm.MaxLength = 12
        Me.Rearm.Name = "Rearm"
        Me.Rearm.Size = New System.Drawing.Size(56, 23)
        Me.Rearm.TabIndex = 2
        '
        'Persist
        '
        Me.Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Persist.ForeColor = System.Drawing.Color.White
        Me.Persist.Location = New System.Drawing.Point(84, 26)
        Me.Persist.MaxLength = 12
        Me.Persist.Name = "Persist"
        Me.Persist.Size = New System.Drawing.Size(56, 23)
        Me.Persist.TabIndex = 0
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.BackgroundImage = CType(resources.GetObject("Ayuda.BackgroundImage"), System.Drawing.Image)
        Me.Ayuda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ayuda.Controls.Add(Me.Help)
        Me.Ayuda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ayuda.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.ForeColor = System.Drawing.Color.White
        Me.Ayuda.Location = New System.Drawing.Point(774, 422)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(390, 133)
        Me.Ayuda.TabIndex = 46
        Me.Ayuda.TabStop = False
        Me.Ayuda.Text = "Ayuda"
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Help.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.ForeColor = System.Drawing.Color.White
        Me.Help.Location = New System.Drawing.Point(15, 22)
        Me.Help.Multiline = True
        Me.Help.Name = "Help"
        Me.Help.ReadOnly = True
        Me.Help.Size = New System.Drawing.Size(361, 95)
        Me.Help.TabIndex = 20
        '
        'FrameAlarma
        '
        Me.FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.FrameAlarma.BackgroundImage = CType(resources.GetObject("FrameAlarma.BackgroundImage"), System.Drawing.Image)
        Me.FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAlarma.Controls.Add(Me.FrameFlag)
        Me.FrameAlarma.Controls.Add(Me.FrameHorario)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_3)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_2)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_1)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_0)
        Me.FrameAlarma.Controls.Add(Me.FrameAcciones)
        Me.FrameAlarma.Controls.Add(Me.FrameConsigna)
        Me.FrameAlarma.Controls.Add(Me.ReenvHabil)
        Me.FrameAlarma.Controls.Add(Me.RestHabil)
        Me.FrameAlarma.Controls.Add(Me.AlarmaHabil)
        Me.FrameAlarma.Controls.Add(Me.FrameTexto)
        Me.FrameAlarma.Controls.Add(Me.FrameNotificacion)
        Me.FrameAlarma.Controls.Add(Me.Config3)
        Me.FrameAlarma.Controls.Add(Me.Config2)
        Me.FrameAlarma.Controls.Add(Me.Config1)
        Me.FrameAlarma.Controls.Add(Me.Config0)
        Me.FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAlarma.ForeColor = System.Drawing.Color.White
        Me.FrameAlarma.Location = New System.Drawing.Point(20, 242)
        Me.FrameAlarma.Name = "FrameAlarma"
        Me.FrameAlarma.Size = New System.Drawing.Size(705, 313)
        Me.FrameAlarma.TabIndex = 47
        Me.FrameAlarma.TabStop = False
        Me.FrameAlarma.Text = "Alarmas"
        '
        'FrameFlag
        '
        Me.FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.FrameFlag.Controls.Add(Me.FlagCombo)
        Me.FrameFlag.Controls.Add(Me.LabelFlag)
        Me.FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFlag.ForeColor = System.Drawing.Color.White
        Me.FrameFlag.Location = New System.Drawing.Point(570, 25)
        Me.FrameFlag.Name = "FrameFlag"
        Me.FrameFlag.Size = New System.Drawing.Size(124, 80)
        Me.FrameFlag.TabIndex = 61
        Me.FrameFlag.TabStop = False
        Me.FrameFlag.Text = "Flag"
        '
        'FlagCombo
        '
        Me.FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCombo.ForeColor = System.Drawing.Color.White
        Me.FlagCombo.FormattingEnabled = True
        Me.FlagCombo.Location = New System.Drawing.Point(16, 34)
        Me.FlagCombo.Name = "FlagCombo"
        Me.FlagCombo.Size = New System.Drawing.Size(94, 23)
        Me.FlagCombo.TabIndex = 6
        '
        'LabelFlag
        '
        Me.LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFlag.Location = New System.Drawing.Point(8, 16)
        Me.LabelFlag.Name = "LabelFlag"
        Me.LabelFlag.Size = New System.Drawing.Size(72, 15)
        Me.LabelFlag.TabIndex = 21
        Me.LabelFlag.Text = "Habilitar si"
        Me.LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrameHorario
        '
        Me.FrameHorario.BackColor = System.Drawing.Color.Transparent
        Me.FrameHorario.Controls.Add(Me.LabelFinal)
        Me.FrameHorario.Controls.Add(Me.HorarioHabil)
        Me.FrameHorario.Controls.Add(Me.CheckDom)
        Me.FrameHorario.Controls.Add(Me.CheckSab)
        Me.FrameHorario.Controls.Add(Me.HoraFinal)
        Me.FrameHorario.Controls.Add(Me.CheckVie)
        Me.FrameHorario.Controls.Add(Me.CheckJue)
        Me.FrameHorario.Controls.Add(Me.HoraInicio)
        Me.FrameHorario.Controls.Add(Me.CheckMie)
        Me.FrameHorario.Controls.Add(Me.CheckMar)
        Me.FrameHorario.Controls.Add(Me.LabelInicio)
        Me.FrameHorario.Controls.Add(Me.CheckLun)
        Me.FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameHorario.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameHorario.ForeColor = System.Drawing.Color.White
        Me.FrameHorario.Location = New System.Drawing.Point(201, 25)
        Me.FrameHorario.Name = "FrameHorario"
        Me.FrameHorario.Size = New System.Drawing.Size(360, 80)
        Me.FrameHorario.TabIndex = 62
        Me.FrameHorario.TabStop = False
        Me.FrameHorario.Text = "Rango horario de habilitación"
        '
        'LabelFinal
        '
        Me.LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinal.Location = New System.Drawing.Point(183, 51)
        Me.LabelFinal.Name = "LabelFinal"
        Me.LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.LabelFinal.TabIndex = 177
        Me.LabelFinal.Text = "Final:"
        Me.LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HorarioHabil
        '
        Me.HorarioHabil.AutoSize = True
        Me.HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.HorarioHabil.Checked = True
        Me.HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HorarioHabil.FillImage = Nothing
        Me.HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorarioHabil.ForeColor = System.Drawing.Color.White
        Me.HorarioHabil.Location = New System.Drawing.Point(220, 0)
        Me.HorarioHabil.Name = "HorarioHabil"
        Me.HorarioHabil.Size = New System.Drawing.Size(69, 19)
        Me.HorarioHabil.TabIndex = 22
        Me.HorarioHabil.Text = "Siempre"
        Me.HorarioHabil.UseVisualStyleBackColor = False
        '
        'CheckDom
        '
        Me.CheckDom.AutoSize = True
        Me.CheckDom.BackColor = System.Drawing.Color.Transparent
        Me.CheckDom.Checked = True
        Me.CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckDom.FillImage = Nothing
        Me.CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDom.Location = New System.Drawing.Point(299, 23)
        Me.CheckDom.Name = "CheckDom"
        Me.CheckDom.Size = New System.Drawing.Size(49, 19)
        Me.CheckDom.TabIndex = 18
        Me.CheckDom.Text = "Dom"
        Me.CheckDom.UseVisualStyleBackColor = True
        '
        'CheckSab
        '
        Me.CheckSab.AutoSize = True
        Me.CheckSab.BackColor = System.Drawing.Color.Transparent
        Me.CheckSab.Checked = True
        Me.CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckSab.FillImage = Nothing
        Me.CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSab.Location = New System.Drawing.Point(252, 23)
        Me.CheckSab.Name = "CheckSab"
        Me.CheckSab.Size = New System.Drawing.Size(42, 19)
        Me.CheckSab.TabIndex = 17
        Me.CheckSab.Text = "Sab"
        Me.CheckSab.UseVisualStyleBackColor = True
        '
        'HoraFinal
        '
        Me.HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraFinal.CustomFormat = "HH:mm"
        Me.HoraFinal.Enabled = False
        Me.HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinal.ForeColor = System.Drawing.Color.White
        Me.HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraFinal.Location = New System.Drawing.Point(232, 47)
        Me.HoraFinal.Name = "HoraFinal"
        Me.HoraFinal.ShowUpDown = True
        Me.HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.HoraFinal.TabIndex = 176
        Me.HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'CheckVie
        '
        Me.CheckVie.AutoSize = True
        Me.CheckVie.BackColor = System.Drawing.Color.Transparent
        Me.CheckVie.Checked = True
        Me.CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckVie.FillImage = Nothing
        Me.CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckVie.Location = New System.Drawing.Point(206, 23)
        Me.CheckVie.Name = "CheckVie"
        Me.CheckVie.Size = New System.Drawing.Size(39, 19)
        Me.CheckVie.TabIndex = 16
        Me.CheckVie.Text = "Vie"
        Me.CheckVie.UseVisualStyleBackColor = True
        '
        'CheckJue
        '
        Me.CheckJue.AutoSize = True
        Me.CheckJue.BackColor = System.Drawing.Color.Transparent
        Me.CheckJue.Checked = True
        Me.CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckJue.FillImage = Nothing
        Me.CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckJue.Location = New System.Drawing.Point(159, 23)
        Me.CheckJue.Name = "CheckJue"
        Me.CheckJue.Size = New System.Drawing.Size(40, 19)
        Me.CheckJue.TabIndex = 15
        Me.CheckJue.Text = "Jue"
        Me.CheckJue.UseVisualStyleBackColor = True
        '
        'HoraInicio
        '
        Me.HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraInicio.CustomFormat = "HH:mm"
        Me.HoraInicio.Enabled = False
        Me.HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicio.ForeColor = System.Drawing.Color.White
        Me.HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraInicio.Location = New System.Drawing.Point(119, 47)
        Me.HoraInicio.Name = "HoraInicio"
        Me.HoraInicio.ShowUpDown = True
        Me.HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.HoraInicio.TabIndex = 175
        Me.HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'CheckMie
        '
        Me.CheckMie.AutoSize = True
        Me.CheckMie.BackColor = System.Drawing.Color.Transparent
        Me.CheckMie.Checked = True
        Me.CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMie.FillImage = Nothing
        Me.CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMie.Location = New System.Drawing.Point(112, 23)
        Me.CheckMie.Name = "CheckMie"
        Me.CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.CheckMie.TabIndex = 14
        Me.CheckMie.Text = "Mie"
        Me.CheckMie.UseVisualStyleBackColor = True
        '
        'CheckMar
        '
        Me.CheckMar.AutoSize = True
        Me.CheckMar.BackColor = System.Drawing.Color.Transparent
        Me.CheckMar.Checked = True
        Me.CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMar.FillImage = Nothing
        Me.CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMar.Location = New System.Drawing.Point(66, 23)
        Me.CheckMar.Name = "CheckMar"
        Me.CheckMar.Size = New System.Drawing.Size(44, 19)
        Me.CheckMar.TabIndex = 13
        Me.CheckMar.Text = "Mar"
        Me.CheckMar.UseVisualStyleBackColor = True
        '
        'LabelInicio
        '
        Me.LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInicio.Location = New System.Drawing.Point(70, 51)
        Me.LabelInicio.Name = "LabelInicio"
        Me.LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.LabelInicio.TabIndex = 19
        Me.LabelInicio.Text = "Inicio:"
        Me.LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckLun
        '
        Me.CheckLun.AutoSize = True
        Me.CheckLun.BackColor = System.Drawing.Color.Transparent
        Me.CheckLun.Checked = True
        Me.CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckLun.FillImage = Nothing
        Me.CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckLun.Location = New System.Drawing.Point(19, 23)
        Me.CheckLun.Name = "CheckLun"
        Me.CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.CheckLun.TabIndex = 12
        Me.CheckLun.Text = "Lu"
        Me.CheckLun.UseVisualStyleBackColor = True
        '
        'ImagenAlarmaConfigurada_3
        '
        Me.ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        Me.ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_3.Name = "ImagenAlarmaConfigurada_3"
        Me.ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_3.TabIndex = 60
        Me.ImagenAlarmaConfigurada_3.TabStop = False
        Me.ImagenAlarmaConfigurada_3.Visible = False
        '
        'ImagenAlarmaConfigurada_2
        '
        Me.ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        Me.ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_2.Name = "ImagenAlarmaConfigurada_2"
        Me.ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_2.TabIndex = 59
        Me.ImagenAlarmaConfigurada_2.TabStop = False
        Me.ImagenAlarmaConfigurada_2.Visible = False
        '
        'ImagenAlarmaConfigurada_1
        '
        Me.ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        Me.ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_1.Name = "ImagenAlarmaConfigurada_1"
        Me.ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_1.TabIndex = 58
        Me.ImagenAlarmaConfigurada_1.TabStop = False
        Me.ImagenAlarmaConfigurada_1.Visible = False
        '
        'ImagenAlarmaConfigurada_0
        '
        Me.ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        Me.ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_0.Name = "ImagenAlarmaConfigurada_0"
        Me.ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_0.TabIndex = 57
        Me.ImagenAlarmaConfigurada_0.TabStop = False
        Me.ImagenAlarmaConfigurada_0.Visible = False
        '
        'ReenvHabil
        '
        Me.ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReenvHabil.FillImage = Nothing
        Me.ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReenvHabil.Location = New System.Drawing.Point(31, 81)
        Me.ReenvHabil.Name = "ReenvHabil"
        Me.ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.ReenvHabil.TabIndex = 10
        Me.ReenvHabil.Text = "Reenviar"
        Me.ReenvHabil.UseVisualStyleBackColor = True
        '
        'RestHabil
        '
        Me.RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RestHabil.FillImage = Nothing
        Me.RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestHabil.Location = New System.Drawing.Point(31, 55)
        Me.RestHabil.Name = "RestHabil"
        Me.RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.RestHabil.TabIndex = 9
        Me.RestHabil.Text = "Mensaje restauración"
        Me.RestHabil.UseVisualStyleBackColor = True
        '
        'AlarmaHabil
        '
        Me.AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmaHabil.FillImage = Nothing
        Me.AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        Me.AlarmaHabil.Name = "AlarmaHabil"
        Me.AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.AlarmaHabil.TabIndex = 8
        Me.AlarmaHabil.Text = "Habilitar alarma"
        Me.AlarmaHabil.UseVisualStyleBackColor = True
        '
        'FrameTexto
        '
        Me.FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.FrameTexto.Controls.Add(Me.TextoAlarma)
        Me.FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTexto.ForeColor = System.Drawing.Color.White
        Me.FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.FrameTexto.Name = "FrameTexto"
        Me.FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.FrameTexto.TabIndex = 5
        Me.FrameTexto.TabStop = False
        Me.FrameTexto.Text = "Texto de alarma"
        '
        'TextoAlarma
        '
        Me.TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.TextoAlarma.MaxLength = 49
        Me.TextoAlarma.Name = "TextoAlarma"
        Me.TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Me.TextoAlarma.TabIndex = 8
        '
        'FrameNotificacion
        '
        Me.FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Me.FrameNotificacion.Controls.Add(Me.NotNone)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRSVoz)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRSSMS)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRS)
        Me.FrameNotificacion.Controls.Add(Me.NotVoz)
        Me.FrameNotificacion.Controls.Add(Me.NotSMS)
        Me.FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNotificacion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameNotificacion.ForeColor = System.Drawing.Color.White
        Me.FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Me.FrameNotificacion.Name = "FrameNotificacion"
        Me.FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Me.FrameNotificacion.TabIndex = 4
        Me.FrameNotificacion.TabStop = False
        Me.FrameNotificacion.Text = "Notificación por"
        '
        'NotNone
        '
        Me.NotNone.BackColor = System.Drawing.Color.Transparent
        Me.NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotNone.FillImage = Nothing
        Me.NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotNone.Location = New System.Drawing.Point(8, 148)
        Me.NotNone.Name = "NotNone"
        Me.NotNone.Size = New System.Drawing.Size(114, 19)
        Me.NotNone.TabIndex = 10
        Me.NotNone.Text = "No enviar aviso"
        Me.NotNone.UseVisualStyleBackColor = True
        '
        'NotGPRSVoz
        '
        Me.NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSVoz.Enabled = False
        Me.NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSVoz.FillImage = Nothing
        Me.NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Me.NotGPRSVoz.Name = "NotGPRSVoz"
        Me.NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Me.NotGPRSVoz.TabIndex = 9
        Me.NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Me.NotGPRSVoz.UseVisualStyleBackColor = True
        '
        'NotGPRSSMS
        '
        Me.NotGPRSSMS.AutoSize = True
        Me.NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSSMS.Enabled = False
        Me.NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSSMS.FillImage = Nothing
        Me.NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Me.NotGPRSSMS.Name = "NotGPRSSMS"
        Me.NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Me.NotGPRSSMS.TabIndex = 8
        Me.NotGPRSSMS.Text = "GPRS y SMS"
        Me.NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'NotGPRS
        '
        Me.NotGPRS.AutoSize = True
        Me.NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRS.Enabled = False
        Me.NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRS.FillImage = Nothing
        Me.NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRS.Location = New System.Drawing.Point(8, 55)
        Me.NotGPRS.Name = "NotGPRS"
        Me.NotGPRS.Size = New System.Drawing.Size(52, 19)
        Me.NotGPRS.TabIndex = 7
        Me.NotGPRS.Text = "GPRS"
        Me.NotGPRS.UseVisualStyleBackColor = True
        '
        'NotVoz
        '
        Me.NotVoz.AutoSize = True
        Me.NotVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotVoz.FillImage = Nothing
        Me.NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotVoz.Location = New System.Drawing.Point(8, 37)
        Me.NotVoz.Name = "NotVoz"
        Me.NotVoz.Size = New System.Drawing.Size(101, 19)
        Me.NotVoz.TabIndex = 6
        Me.NotVoz.Text = "SMS y llamada"
        Me.NotVoz.UseVisualStyleBackColor = True
        '
        'NotSMS
        '
        Me.NotSMS.AutoSize = True
        Me.NotSMS.BackColor = System.Drawing.Color.Transparent
        Me.NotSMS.Checked = True
        Me.NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotSMS.FillImage = Nothing
        Me.NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotSMS.Location = New System.Drawing.Point(8, 18)
        Me.NotSMS.Name = "NotSMS"
        Me.NotSMS.Size = New System.Drawing.Size(47, 19)
        Me.NotSMS.TabIndex = 5
        Me.NotSMS.TabStop = True
        Me.NotSMS.Text = "SMS"
        Me.NotSMS.UseVisualStyleBackColor = True
        '
        'Config3
        '
        Me.Config3.AutoSize = True
        Me.Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config3.FillImage = Nothing
        Me.Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config3.Location = New System.Drawing.Point(525, 0)
        Me.Config3.Name = "Config3"
        Me.Config3.Size = New System.Drawing.Size(109, 19)
        Me.Config3.TabIndex = 3
        Me.Config3.Text = "Configuración 3"
        Me.Config3.UseVisualStyleBackColor = False
        '
        'Config2
        '
        Me.Config2.AutoSize = True
        Me.Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config2.FillImage = Nothing
        Me.Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config2.Location = New System.Drawing.Point(385, 0)
        Me.Config2.Name = "Config2"
        Me.Config2.Size = New System.Drawing.Size(109, 19)
        Me.Config2.TabIndex = 2
        Me.Config2.Text = "Configuración 2"
        Me.Config2.UseVisualStyleBackColor = False
        '
        'Config1
        '
        Me.Config1.AutoSize = True
        Me.Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config1.FillImage = Nothing
        Me.Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config1.Location = New System.Drawing.Point(245, 0)
        Me.Config1.Name = "Config1"
        Me.Config1.Size = New System.Drawing.Size(109, 19)
        Me.Config1.TabIndex = 1
        Me.Config1.Text = "Configuración 1"
        Me.Config1.UseVisualStyleBackColor = False
        '
        'Config0
        '
        Me.Config0.AutoSize = True
        Me.Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config0.FillImage = Nothing
        Me.Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config0.Location = New System.Drawing.Point(105, 0)
        Me.Config0.Name = "Config0"
        Me.Config0.Size = New System.Drawing.Size(109, 19)
        Me.Config0.TabIndex = 0
        Me.Config0.Text = "Configuración 0"
        Me.Config0.UseVisualStyleBackColor = False
        '
        'ButtonNameWiz
        '
        Me.ButtonNameWiz.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonNameWiz.BackgroundImage = CType(resources.GetObject("ButtonNameWiz.BackgroundImage"), System.Drawing.Image)
        Me.ButtonNameWiz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonNameWiz.FlatAppearance.BorderSize = 0
        Me.ButtonNameWiz.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonNameWiz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonNameWiz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNameWiz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNameWiz.Location = New System.Drawing.Point(159, 0)
        Me.ButtonNameWiz.Name = "ButtonNameWiz"
        Me.ButtonNameWiz.Size = New System.Drawing.Size(123, 21)
        Me.ButtonNameWiz.TabIndex = 63
        Me.ButtonNameWiz.Text = "Asistente Nombre"
        Me.ButtonNameWiz.UseVisualStyleBackColor = False
        Me.ButtonNameWiz.Visible = False
        '
        'E_Digital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FrameAlarma)
        Me.Controls.Add(Me.Ayuda)
        Me.Controls.Add(Me.GroupBoxDIAF)
        Me.Controls.Add(Me.FrameInterface)
        Me.Controls.Add(Me.FrameNombre)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "E_Digital"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameInterface.ResumeLayout(False)
        Me.FrameInterface.PerformLayout()
        Me.FrameNombre.ResumeLayout(False)
        Me.FrameNombre.PerformLayout()
        Me.GroupBoxDIAF.ResumeLayout(False)
        Me.FrameAcciones.ResumeLayout(False)
        Me.FrameConsigna.ResumeLayout(False)
        Me.FrameConsigna.PerformLayout()
        Me.Ayuda.ResumeLayout(False)
        Me.Ayuda.PerformLayout()
        Me.FrameAlarma.ResumeLayout(False)
        Me.FrameAlarma.PerformLayout()
        Me.FrameFlag.ResumeLayout(False)
        Me.FrameHorario.ResumeLayout(False)
        Me.FrameHorario.PerformLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameTexto.ResumeLayout(False)
        Me.FrameTexto.PerformLayout()
        Me.FrameNotificacion.ResumeLayout(False)
        Me.FrameNotificacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FrameInterface As System.Windows.Forms.GroupBox
    Friend WithEvents Int_NC As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Int_NA As UniversalConfigTool.CustomRadioButton
    Friend WithEvents FrameNombre As System.Windows.Forms.GroupBox
    Friend WithEvents Nombre As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxDIAF As System.Windows.Forms.GroupBox
    Friend WithEvents CheckD3 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckD2 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents NoticeD3 As System.Windows.Forms.Label
    Friend WithEvents NoticeD2 As System.Windows.Forms.Label
    Friend WithEvents FrameAcciones As System.Windows.Forms.GroupBox
    Friend WithEvents BotonBajo As System.Windows.Forms.Button
    Friend WithEvents BotonAlto As System.Windows.Forms.Button
    Friend WithEvents FrameConsigna As System.Windows.Forms.GroupBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Rearm As System.Windows.Forms.TextBox
    Friend WithEvents Persist As System.Windows.Forms.TextBox
    Friend WithEvents Ayuda As System.Windows.Forms.GroupBox
    Friend WithEvents Help As System.Windows.Forms.TextBox
    Friend WithEvents FrameAlarma As System.Windows.Forms.GroupBox
    Friend WithEvents ImagenAlarmaConfigurada_3 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenAlarmaConfigurada_2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenAlarmaConfigurada_1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenAlarmaConfigurada_0 As System.Windows.Forms.PictureBox
    Friend WithEvents ReenvHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents RestHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents AlarmaHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents FrameTexto As System.Windows.Forms.GroupBox
    Friend WithEvents TextoAlarma As System.Windows.Forms.TextBox
    Friend WithEvents FrameNotificacion As System.Windows.Forms.GroupBox
    Friend WithEvents NotNone As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotGPRSVoz As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotGPRSSMS As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotGPRS As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotVoz As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotSMS As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config3 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config2 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config1 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config0 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents FrameFlag As System.Windows.Forms.GroupBox
    Friend WithEvents FlagCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFlag As System.Windows.Forms.Label
    Friend WithEvents FrameHorario As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFinal As System.Windows.Forms.Label
    Friend WithEvents HorarioHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckDom As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckSab As UniversalConfigTool.CustomCheckBox
    Public WithEvents HoraFinal As UniversalConfigTool.CustomDateTimePicker
    Friend WithEvents CheckVie As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckJue As UniversalConfigTool.CustomCheckBox
    Public WithEvents HoraInicio As UniversalConfigTool.CustomDateTimePicker
    Friend WithEvents CheckMie As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckMar As UniversalConfigTool.CustomCheckBox
    Friend WithEvents LabelInicio As System.Windows.Forms.Label
    Friend WithEvents CheckLun As UniversalConfigTool.CustomCheckBox
    Friend WithEvents ButtonNameWiz As System.Windows.Forms.Button
End Class
End Namespace
