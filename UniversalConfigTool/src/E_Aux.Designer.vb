Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class E_Aux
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Aux))
        Me.BotonNormal = New System.Windows.Forms.Button()
        Me.BotonAlto = New System.Windows.Forms.Button()
        Me.LabelFinal = New System.Windows.Forms.Label()
        Me.HoraFinal = New UniversalConfigTool.CustomDateTimePicker()
        Me.HoraInicio = New UniversalConfigTool.CustomDateTimePicker()
        Me.LabelInicio = New System.Windows.Forms.Label()
        Me.CheckDom = New UniversalConfigTool.CustomCheckBox()
        Me.CheckSab = New UniversalConfigTool.CustomCheckBox()
        Me.CheckVie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckJue = New UniversalConfigTool.CustomCheckBox()
        Me.BotonBajo = New System.Windows.Forms.Button()
        Me.FrameAcciones = New System.Windows.Forms.GroupBox()
        Me.RestHabil = New UniversalConfigTool.CustomCheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AlarmaHabil = New UniversalConfigTool.CustomCheckBox()
        Me.Config3 = New UniversalConfigTool.CustomRadioButton()
        Me.Config2 = New UniversalConfigTool.CustomRadioButton()
        Me.Config1 = New UniversalConfigTool.CustomRadioButton()
        Me.Config0 = New UniversalConfigTool.CustomRadioButton()
        Me.NotNone = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSSMS = New UniversalConfigTool.CustomRadioButton()
        Me.TextoAlarma = New System.Windows.Forms.TextBox()
        Me.NotGPRS = New UniversalConfigTool.CustomRadioButton()
        Me.NotVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotSMS = New UniversalConfigTool.CustomRadioButton()
        Me.FrameTexto = New System.Windows.Forms.GroupBox()
        Me.FrameNotificacion = New System.Windows.Forms.GroupBox()
        Me.CheckMie = New UniversalConfigTool.CustomCheckBox()
        Me.FrameInterface = New System.Windows.Forms.GroupBox()
        Me.Int_Habil = New UniversalConfigTool.CustomRadioButton()
        Me.Int_NoHabil = New UniversalConfigTool.CustomRadioButton()
        Me.FrameNombre = New System.Windows.Forms.GroupBox()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.FrameUnidad = New System.Windows.Forms.GroupBox()
        Me.Unidad = New System.Windows.Forms.TextBox()
        Me.FrameConversion = New System.Windows.Forms.GroupBox()
        Me.EqFE = New System.Windows.Forms.TextBox()
        Me.EqIE = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.FE = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IE = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ReenvHabil = New UniversalConfigTool.CustomCheckBox()
        Me.FrameAlarma = New System.Windows.Forms.GroupBox()
        Me.ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox()
        Me.FrameConsigna = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Persist = New System.Windows.Forms.TextBox()
        Me.Histeresis = New System.Windows.Forms.TextBox()
        Me.Minimo = New System.Windows.Forms.TextBox()
        Me.Maximo = New System.Windows.Forms.TextBox()
        Me.FrameFlag = New System.Windows.Forms.GroupBox()
        Me.LabelTrue = New System.Windows.Forms.Label()
        Me.FlagCombo = New System.Windows.Forms.ComboBox()
        Me.LabelFlag = New System.Windows.Forms.Label()
        Me.FrameHorario = New System.Windows.Forms.GroupBox()
        Me.CheckMar = New UniversalConfigTool.CustomCheckBox()
        Me.CheckLun = New UniversalConfigTool.CustomCheckBox()
        Me.HorarioHabil = New UniversalConfigTool.CustomCheckBox()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.FrameAcciones.SuspendLayout()
        Me.FrameTexto.SuspendLayout()
        Me.FrameNotificacion.SuspendLayout()
        Me.FrameInterface.SuspendLayout()
        Me.FrameNombre.SuspendLayout()
        Me.FrameUnidad.SuspendLayout()
        Me.FrameConversion.SuspendLayout()
        Me.FrameAlarma.SuspendLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameConsigna.SuspendLayout()
        Me.FrameFlag.SuspendLayout()
        Me.FrameHorario.SuspendLayout()
        Me.SuspendLayout()
        '
        'BotonNormal
        '
        Me.BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonNormal.BackgroundImage = CType(resources.GetObject("BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonNormal.FlatAppearance.BorderSize = 0
        Me.BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonNormal.Location = New System.Drawing.Point(19, 55)
        Me.BotonNormal.Name = "BotonNormal"
        Me.BotonNormal.Size = New System.Drawing.Size(160, 23)
        Me.BotonNormal.TabIndex = 1
        Me.BotonNormal.Text = "Valor nominal"
        Me.BotonNormal.UseVisualStyleBackColor = False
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
        Me.BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonAlto.Location = New System.Drawing.Point(19, 28)
        Me.BotonAlto.Name = "BotonAlto"
        Me.BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.BotonAlto.TabIndex = 0
        Me.BotonAlto.Text = "Valor alto"
        Me.BotonAlto.UseVisualStyleBackColor = False
        '
        'LabelFinal
        '
        Me.LabelFinal.Location = New System.Drawing.Point(183, 39)
        Me.LabelFinal.Name = "LabelFinal"
        Me.LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.LabelFinal.TabIndex = 177
        Me.LabelFinal.Text = "Final:"
        Me.LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HoraFinal
        '
        Me.HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraFinal.CustomFormat = "HH:mm"
        Me.HoraFinal.Enabled = False
        Me.HoraFinal.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraFinal.Location = New System.Drawing.Point(233, 35)
        Me.HoraFinal.Name = "HoraFinal"
        Me.HoraFinal.ShowUpDown = True
        Me.HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.HoraFinal.TabIndex = 176
        Me.HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'HoraInicio
        '
        Me.HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraInicio.CustomFormat = "HH:mm"
        Me.HoraInicio.Enabled = False
        Me.HoraInicio.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraInicio.Location = New System.Drawing.Point(65, 35)
        Me.HoraInicio.Name = "HoraInicio"
        Me.HoraInicio.ShowUpDown = True
        Me.HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.HoraInicio.TabIndex = 175
        Me.HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'LabelInicio
        '
        Me.LabelInicio.Location = New System.Drawing.Point(15, 39)
        Me.LabelInicio.Name = "LabelInicio"
        Me.LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.LabelInicio.TabIndex = 19
        Me.LabelInicio.Text = "Inicio:"
        Me.LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.CheckDom.Location = New System.Drawing.Point(308, 74)
        Me.CheckDom.Name = "CheckDom"
        Me.CheckDom.Size = New System.Drawing.Size(50, 19)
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
        Me.CheckSab.Location = New System.Drawing.Point(261, 74)
        Me.CheckSab.Name = "CheckSab"
        Me.CheckSab.Size = New System.Drawing.Size(43, 19)
        Me.CheckSab.TabIndex = 17
        Me.CheckSab.Text = "Sab"
        Me.CheckSab.UseVisualStyleBackColor = True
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
        Me.CheckVie.Location = New System.Drawing.Point(215, 74)
        Me.CheckVie.Name = "CheckVie"
        Me.CheckVie.Size = New System.Drawing.Size(40, 19)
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
        Me.CheckJue.Location = New System.Drawing.Point(168, 74)
        Me.CheckJue.Name = "CheckJue"
        Me.CheckJue.Size = New System.Drawing.Size(41, 19)
        Me.CheckJue.TabIndex = 15
        Me.CheckJue.Text = "Jue"
        Me.CheckJue.UseVisualStyleBackColor = True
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
        Me.BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonBajo.Location = New System.Drawing.Point(19, 83)
        Me.BotonBajo.Name = "BotonBajo"
        Me.BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.BotonBajo.TabIndex = 2
        Me.BotonBajo.Text = "Valor bajo"
        Me.BotonBajo.UseVisualStyleBackColor = False
        '
        'FrameAcciones
        '
        Me.FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.FrameAcciones.Controls.Add(Me.BotonBajo)
        Me.FrameAcciones.Controls.Add(Me.BotonNormal)
        Me.FrameAcciones.Controls.Add(Me.BotonAlto)
        Me.FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAcciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameAcciones.Location = New System.Drawing.Point(392, 244)
        Me.FrameAcciones.Name = "FrameAcciones"
        Me.FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.FrameAcciones.TabIndex = 7
        Me.FrameAcciones.TabStop = False
        Me.FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'RestHabil
        '
        Me.RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RestHabil.FillImage = Nothing
        Me.RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestHabil.Location = New System.Drawing.Point(42, 87)
        Me.RestHabil.Name = "RestHabil"
        Me.RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.RestHabil.TabIndex = 9
        Me.RestHabil.Text = "Mensaje restauración"
        Me.RestHabil.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'AlarmaHabil
        '
        Me.AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmaHabil.FillImage = Nothing
        Me.AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlarmaHabil.Location = New System.Drawing.Point(42, 50)
        Me.AlarmaHabil.Name = "AlarmaHabil"
        Me.AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.AlarmaHabil.TabIndex = 8
        Me.AlarmaHabil.Text = "Habilitar alarma"
        Me.AlarmaHabil.UseVisualStyleBackColor = True
        '
        'Config3
        '
        Me.Config3.AutoSize = True
        Me.Config3.BackColor = System.Drawing.Color.Transparent
        Me.Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config3.FillImage = Nothing
        Me.Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config3.Location = New System.Drawing.Point(485, 13)
        Me.Config3.Name = "Config3"
        Me.Config3.Size = New System.Drawing.Size(109, 19)
        Me.Config3.TabIndex = 3
        Me.Config3.Text = "Configuración 3"
        Me.Config3.UseVisualStyleBackColor = True
        '
        'Config2
        '
        Me.Config2.AutoSize = True
        Me.Config2.BackColor = System.Drawing.Color.Transparent
        Me.Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config2.FillImage = Nothing
        Me.Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config2.Location = New System.Drawing.Point(345, 13)
        Me.Config2.Name = "Config2"
        Me.Config2.Size = New System.Drawing.Size(109, 19)
        Me.Config2.TabIndex = 2
        Me.Config2.Text = "Configuración 2"
        Me.Config2.UseVisualStyleBackColor = True
        '
        'Config1
        '
        Me.Config1.AutoSize = True
        Me.Config1.BackColor = System.Drawing.Color.Transparent
        Me.Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config1.FillImage = Nothing
        Me.Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config1.Location = New System.Drawing.Point(205, 13)
        Me.Config1.Name = "Config1"
        Me.Config1.Size = New System.Drawing.Size(107, 19)
        Me.Config1.TabIndex = 1
        Me.Config1.Text = "Configuración 1"
        Me.Config1.UseVisualStyleBackColor = True
        '
        'Config0
        '
        Me.Config0.AutoSize = True
        Me.Config0.BackColor = System.Drawing.Color.Transparent
        Me.Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config0.FillImage = Nothing
        Me.Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config0.Location = New System.Drawing.Point(65, 13)
        Me.Config0.Name = "Config0"
        Me.Config0.Size = New System.Drawing.Size(109, 19)
        Me.Config0.TabIndex = 0
        Me.Config0.Text = "Configuración 0"
        Me.Config0.UseVisualStyleBackColor = True
        '
        'NotNone
        '
        Me.NotNone.AutoSize = True
        Me.NotNone.BackColor = System.Drawing.Color.Transparent
        Me.NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotNone.FillImage = Nothing
        Me.NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotNone.Location = New System.Drawing.Point(6, 148)
        Me.NotNone.Name = "NotNone"
        Me.NotNone.Size = New System.Drawing.Size(105, 19)
        Me.NotNone.TabIndex = 10
        Me.NotNone.Text = "No enviar aviso"
        Me.NotNone.UseVisualStyleBackColor = True
        '
        'NotGPRSVoz
        '
        Me.NotGPRSVoz.AutoSize = True
        Me.NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSVoz.Enabled = False
        Me.NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSVoz.FillImage = Nothing
        Me.NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSVoz.Location = New System.Drawing.Point(6, 92)
        Me.NotGPRSVoz.Name = "NotGPRSVoz"
        Me.NotGPRSVoz.Size = New System.Drawing.Size(138, 19)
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
        Me.NotGPRSSMS.Location = New System.Drawing.Point(6, 74)
        Me.NotGPRSSMS.Name = "NotGPRSSMS"
        Me.NotGPRSSMS.Size = New System.Drawing.Size(90, 19)
        Me.NotGPRSSMS.TabIndex = 8
        Me.NotGPRSSMS.Text = "GPRS y SMS"
        Me.NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'TextoAlarma
        '
        Me.TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextoAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoAlarma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TextoAlarma.Location = New System.Drawing.Point(28, 25)
        Me.TextoAlarma.MaxLength = 49
        Me.TextoAlarma.Name = "TextoAlarma"
        Me.TextoAlarma.Size = New System.Drawing.Size(336, 23)
        Me.TextoAlarma.TabIndex = 8
        '
        'NotGPRS
        '
        Me.NotGPRS.AutoSize = True
        Me.NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRS.Enabled = False
        Me.NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRS.FillImage = Nothing
        Me.NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRS.Location = New System.Drawing.Point(6, 55)
        Me.NotGPRS.Name = "NotGPRS"
        Me.NotGPRS.Size = New System.Drawing.Size(53, 19)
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
        Me.NotVoz.Location = New System.Drawing.Point(6, 37)
        Me.NotVoz.Name = "NotVoz"
        Me.NotVoz.Size = New System.Drawing.Size(103, 19)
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
        Me.NotSMS.Location = New System.Drawing.Point(6, 18)
        Me.NotSMS.Name = "NotSMS"
        Me.NotSMS.Size = New System.Drawing.Size(49, 19)
        Me.NotSMS.TabIndex = 5
        Me.NotSMS.TabStop = True
        Me.NotSMS.Text = "SMS"
        Me.NotSMS.UseVisualStyleBackColor = True
        '
        'FrameTexto
        '
        Me.FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.FrameTexto.Controls.Add(Me.TextoAlarma)
        Me.FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTexto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameTexto.Location = New System.Drawing.Point(205, 170)
        Me.FrameTexto.Name = "FrameTexto"
        Me.FrameTexto.Size = New System.Drawing.Size(393, 66)
        Me.FrameTexto.TabIndex = 5
        Me.FrameTexto.TabStop = False
        Me.FrameTexto.Text = "Texto de alarma"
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
        Me.FrameNotificacion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameNotificacion.Location = New System.Drawing.Point(28, 170)
        Me.FrameNotificacion.Name = "FrameNotificacion"
        Me.FrameNotificacion.Size = New System.Drawing.Size(160, 186)
        Me.FrameNotificacion.TabIndex = 4
        Me.FrameNotificacion.TabStop = False
        Me.FrameNotificacion.Text = "Notificación por"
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
        Me.CheckMie.Location = New System.Drawing.Point(121, 74)
        Me.CheckMie.Name = "CheckMie"
        Me.CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.CheckMie.TabIndex = 14
        Me.CheckMie.Text = "Mie"
        Me.CheckMie.UseVisualStyleBackColor = True
        '
        'FrameInterface
        '
        Me.FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.FrameInterface.Controls.Add(Me.Int_Habil)
        Me.FrameInterface.Controls.Add(Me.Int_NoHabil)
        Me.FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameInterface.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameInterface.Location = New System.Drawing.Point(28, 0)
        Me.FrameInterface.Name = "FrameInterface"
        Me.FrameInterface.Size = New System.Drawing.Size(141, 57)
        Me.FrameInterface.TabIndex = 16
        Me.FrameInterface.TabStop = False
        Me.FrameInterface.Text = "Interfaz"
        '
        'Int_Habil
        '
        Me.Int_Habil.AutoSize = True
        Me.Int_Habil.BackColor = System.Drawing.Color.Transparent
        Me.Int_Habil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_Habil.FillImage = Nothing
        Me.Int_Habil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_Habil.Location = New System.Drawing.Point(9, 35)
        Me.Int_Habil.Name = "Int_Habil"
        Me.Int_Habil.Size = New System.Drawing.Size(55, 19)
        Me.Int_Habil.TabIndex = 9
        Me.Int_Habil.Text = "Habil."
        Me.Int_Habil.UseVisualStyleBackColor = True
        '
        'Int_NoHabil
        '
        Me.Int_NoHabil.AutoSize = True
        Me.Int_NoHabil.BackColor = System.Drawing.Color.Transparent
        Me.Int_NoHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_NoHabil.FillImage = Nothing
        Me.Int_NoHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_NoHabil.Location = New System.Drawing.Point(9, 16)
        Me.Int_NoHabil.Name = "Int_NoHabil"
        Me.Int_NoHabil.Size = New System.Drawing.Size(72, 19)
        Me.Int_NoHabil.TabIndex = 8
        Me.Int_NoHabil.Text = "No habil."
        Me.Int_NoHabil.UseVisualStyleBackColor = True
        '
        'FrameNombre
        '
        Me.FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.FrameNombre.Controls.Add(Me.Nombre)
        Me.FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNombre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameNombre.Location = New System.Drawing.Point(187, 0)
        Me.FrameNombre.Name = "FrameNombre"
        Me.FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.FrameNombre.TabIndex = 17
        Me.FrameNombre.TabStop = False
        Me.FrameNombre.Text = "Nombre"
        '
        'Nombre
        '
        Me.Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Nombre.Location = New System.Drawing.Point(28, 21)
        Me.Nombre.MaxLength = 31
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(206, 23)
        Me.Nombre.TabIndex = 0
        '
        'FrameUnidad
        '
        Me.FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.FrameUnidad.Controls.Add(Me.Unidad)
        Me.FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameUnidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameUnidad.Location = New System.Drawing.Point(467, 0)
        Me.FrameUnidad.Name = "FrameUnidad"
        Me.FrameUnidad.Size = New System.Drawing.Size(132, 57)
        Me.FrameUnidad.TabIndex = 19
        Me.FrameUnidad.TabStop = False
        Me.FrameUnidad.Text = "Unidad"
        '
        'Unidad
        '
        Me.Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Unidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unidad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Unidad.Location = New System.Drawing.Point(28, 21)
        Me.Unidad.MaxLength = 9
        Me.Unidad.Name = "Unidad"
        Me.Unidad.Size = New System.Drawing.Size(75, 23)
        Me.Unidad.TabIndex = 0
        '
        'FrameConversion
        '
        Me.FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.FrameConversion.Controls.Add(Me.EqFE)
        Me.FrameConversion.Controls.Add(Me.EqIE)
        Me.FrameConversion.Controls.Add(Me.Label4)
        Me.FrameConversion.Controls.Add(Me.Label3)
        Me.FrameConversion.Controls.Add(Me.FE)
        Me.FrameConversion.Controls.Add(Me.Label2)
        Me.FrameConversion.Controls.Add(Me.IE)
        Me.FrameConversion.Controls.Add(Me.Label1)
        Me.FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConversion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameConversion.Location = New System.Drawing.Point(187, 66)
        Me.FrameConversion.Name = "FrameConversion"
        Me.FrameConversion.Size = New System.Drawing.Size(546, 84)
        Me.FrameConversion.TabIndex = 21
        Me.FrameConversion.TabStop = False
        Me.FrameConversion.Text = "Parámetros conversión a unidad de ingeniería"
        '
        'EqFE
        '
        Me.EqFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.EqFE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EqFE.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqFE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.EqFE.Location = New System.Drawing.Point(401, 47)
        Me.EqFE.Name = "EqFE"
        Me.EqFE.Size = New System.Drawing.Size(84, 23)
        Me.EqFE.TabIndex = 5
        '
        'EqIE
        '
        Me.EqIE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.EqIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EqIE.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqIE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.EqIE.Location = New System.Drawing.Point(401, 25)
        Me.EqIE.Name = "EqIE"
        Me.EqIE.Size = New System.Drawing.Size(84, 23)
        Me.EqIE.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(176, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(222, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "--> Equivalencia en unidad ingeniería:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(176, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(222, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "--> Equivalencia en unidad ingeniería:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FE
        '
        Me.FE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FE.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FE.Location = New System.Drawing.Point(103, 47)
        Me.FE.Name = "FE"
        Me.FE.Size = New System.Drawing.Size(66, 23)
        Me.FE.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Fondo escala:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'IE
        '
        Me.IE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.IE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IE.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.IE.Location = New System.Drawing.Point(103, 25)
        Me.IE.Name = "IE"
        Me.IE.Size = New System.Drawing.Size(66, 23)
        Me.IE.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Inicio escala:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ReenvHabil
        '
        Me.ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReenvHabil.FillImage = Nothing
        Me.ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReenvHabil.Location = New System.Drawing.Point(42, 124)
        Me.ReenvHabil.Name = "ReenvHabil"
        Me.ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.ReenvHabil.TabIndex = 10
        Me.ReenvHabil.Text = "Reenviar"
        Me.ReenvHabil.UseVisualStyleBackColor = True
        '
        'FrameAlarma
        '
        Me.FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_3)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_2)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_1)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_0)
        Me.FrameAlarma.Controls.Add(Me.FrameConsigna)
        Me.FrameAlarma.Controls.Add(Me.FrameFlag)
        Me.FrameAlarma.Controls.Add(Me.FrameHorario)
        Me.FrameAlarma.Controls.Add(Me.ReenvHabil)
        Me.FrameAlarma.Controls.Add(Me.RestHabil)
        Me.FrameAlarma.Controls.Add(Me.AlarmaHabil)
        Me.FrameAlarma.Controls.Add(Me.FrameAcciones)
        Me.FrameAlarma.Controls.Add(Me.FrameTexto)
        Me.FrameAlarma.Controls.Add(Me.FrameNotificacion)
        Me.FrameAlarma.Controls.Add(Me.Config3)
        Me.FrameAlarma.Controls.Add(Me.Config2)
        Me.FrameAlarma.Controls.Add(Me.Config1)
        Me.FrameAlarma.Controls.Add(Me.Config0)
        Me.FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAlarma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameAlarma.Location = New System.Drawing.Point(28, 155)
        Me.FrameAlarma.Name = "FrameAlarma"
        Me.FrameAlarma.Size = New System.Drawing.Size(705, 370)
        Me.FrameAlarma.TabIndex = 18
        Me.FrameAlarma.TabStop = False
        Me.FrameAlarma.Text = "Alarmas"
        '
        'ImagenAlarmaConfigurada_3
        '
        Me.ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.Transparent
        Me.ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(469, 14)
        Me.ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_3.Name = "ImagenAlarmaConfigurada_3"
        Me.ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_3.TabIndex = 64
        Me.ImagenAlarmaConfigurada_3.TabStop = False
        Me.ImagenAlarmaConfigurada_3.Visible = False
        '
        'ImagenAlarmaConfigurada_2
        '
        Me.ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.Transparent
        Me.ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(329, 14)
        Me.ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_2.Name = "ImagenAlarmaConfigurada_2"
        Me.ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_2.TabIndex = 63
        Me.ImagenAlarmaConfigurada_2.TabStop = False
        Me.ImagenAlarmaConfigurada_2.Visible = False
        '
        'ImagenAlarmaConfigurada_1
        '
        Me.ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.Transparent
        Me.ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(189, 14)
        Me.ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_1.Name = "ImagenAlarmaConfigurada_1"
        Me.ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_1.TabIndex = 62
        Me.ImagenAlarmaConfigurada_1.TabStop = False
        Me.ImagenAlarmaConfigurada_1.Visible = False
        '
        'ImagenAlarmaConfigurada_0
        '
        Me.ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.Transparent
        Me.ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(49, 14)
        Me.ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_0.Name = "ImagenAlarmaConfigurada_0"
        Me.ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_0.TabIndex = 61
        Me.ImagenAlarmaConfigurada_0.TabStop = False
        Me.ImagenAlarmaConfigurada_0.Visible = False
        '
        'FrameConsigna
        '
        Me.FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.FrameConsigna.Controls.Add(Me.Label5)
        Me.FrameConsigna.Controls.Add(Me.Label100)
        Me.FrameConsigna.Controls.Add(Me.Label101)
        Me.FrameConsigna.Controls.Add(Me.Label7)
        Me.FrameConsigna.Controls.Add(Me.Persist)
        Me.FrameConsigna.Controls.Add(Me.Histeresis)
        Me.FrameConsigna.Controls.Add(Me.Minimo)
        Me.FrameConsigna.Controls.Add(Me.Maximo)
        Me.FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConsigna.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameConsigna.Location = New System.Drawing.Point(205, 244)
        Me.FrameConsigna.Name = "FrameConsigna"
        Me.FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.FrameConsigna.TabIndex = 23
        Me.FrameConsigna.TabStop = False
        Me.FrameConsigna.Text = "Parámetros de consigna"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(19, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Persisten:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(19, 67)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 15)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "Histéresis:"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(19, 45)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(64, 15)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "Minimo:"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(19, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Maximo:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Persist
        '
        Me.Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Persist.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Persist.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Persist.Location = New System.Drawing.Point(84, 87)
        Me.Persist.Name = "Persist"
        Me.Persist.Size = New System.Drawing.Size(56, 23)
        Me.Persist.TabIndex = 3
        '
        'Histeresis
        '
        Me.Histeresis.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Histeresis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Histeresis.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Histeresis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Histeresis.Location = New System.Drawing.Point(84, 65)
        Me.Histeresis.Name = "Histeresis"
        Me.Histeresis.Size = New System.Drawing.Size(56, 23)
        Me.Histeresis.TabIndex = 2
        '
        'Minimo
        '
        Me.Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Minimo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minimo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Minimo.Location = New System.Drawing.Point(84, 43)
        Me.Minimo.Name = "Minimo"
        Me.Minimo.Size = New System.Drawing.Size(56, 23)
        Me.Minimo.TabIndex = 1
        '
        'Maximo
        '
        Me.Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Maximo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maximo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Maximo.Location = New System.Drawing.Point(84, 21)
        Me.Maximo.Name = "Maximo"
        Me.Maximo.Size = New System.Drawing.Size(56, 23)
        Me.Maximo.TabIndex = 0
        '
        'FrameFlag
        '
        Me.FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.FrameFlag.Controls.Add(Me.LabelTrue)
        Me.FrameFlag.Controls.Add(Me.FlagCombo)
        Me.FrameFlag.Controls.Add(Me.LabelFlag)
        Me.FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameFlag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameFlag.Location = New System.Drawing.Point(607, 50)
        Me.FrameFlag.Name = "FrameFlag"
        Me.FrameFlag.Size = New System.Drawing.Size(76, 103)
        Me.FrameFlag.TabIndex = 9
        Me.FrameFlag.TabStop = False
        Me.FrameFlag.Text = "Flag"
        '
        'LabelTrue
        '
        Me.LabelTrue.Location = New System.Drawing.Point(1, 65)
        Me.LabelTrue.Name = "LabelTrue"
        Me.LabelTrue.Size = New System.Drawing.Size(72, 15)
        Me.LabelTrue.TabIndex = 22
        Me.LabelTrue.Text = "= TRUE"
        Me.LabelTrue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FlagCombo
        '
        Me.FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FlagCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FlagCombo.FormattingEnabled = True
        Me.FlagCombo.Location = New System.Drawing.Point(6, 37)
        Me.FlagCombo.Name = "FlagCombo"
        Me.FlagCombo.Size = New System.Drawing.Size(66, 23)
        Me.FlagCombo.TabIndex = 6
        '
        'LabelFlag
        '
        Me.LabelFlag.Location = New System.Drawing.Point(1, 18)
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
        Me.FrameHorario.Controls.Add(Me.HoraFinal)
        Me.FrameHorario.Controls.Add(Me.HoraInicio)
        Me.FrameHorario.Controls.Add(Me.LabelInicio)
        Me.FrameHorario.Controls.Add(Me.CheckDom)
        Me.FrameHorario.Controls.Add(Me.CheckSab)
        Me.FrameHorario.Controls.Add(Me.CheckVie)
        Me.FrameHorario.Controls.Add(Me.CheckJue)
        Me.FrameHorario.Controls.Add(Me.CheckMie)
        Me.FrameHorario.Controls.Add(Me.CheckMar)
        Me.FrameHorario.Controls.Add(Me.CheckLun)
        Me.FrameHorario.Controls.Add(Me.HorarioHabil)
        Me.FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameHorario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FrameHorario.Location = New System.Drawing.Point(205, 50)
        Me.FrameHorario.Name = "FrameHorario"
        Me.FrameHorario.Size = New System.Drawing.Size(393, 103)
        Me.FrameHorario.TabIndex = 9
        Me.FrameHorario.TabStop = False
        Me.FrameHorario.Text = "Rango horario de habilitación"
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
        Me.CheckMar.Location = New System.Drawing.Point(75, 74)
        Me.CheckMar.Name = "CheckMar"
        Me.CheckMar.Size = New System.Drawing.Size(44, 19)
        Me.CheckMar.TabIndex = 13
        Me.CheckMar.Text = "Mar"
        Me.CheckMar.UseVisualStyleBackColor = True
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
        Me.CheckLun.Location = New System.Drawing.Point(28, 74)
        Me.CheckLun.Name = "CheckLun"
        Me.CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.CheckLun.TabIndex = 12
        Me.CheckLun.Text = "Lu"
        Me.CheckLun.UseVisualStyleBackColor = True
        '
        'HorarioHabil
        '
        Me.HorarioHabil.AutoSize = True
        Me.HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.HorarioHabil.Checked = True
        Me.HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HorarioHabil.FillImage = Nothing
        Me.HorarioHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HorarioHabil.Location = New System.Drawing.Point(233, 0)
        Me.HorarioHabil.Name = "HorarioHabil"
        Me.HorarioHabil.Size = New System.Drawing.Size(67, 19)
        Me.HorarioHabil.TabIndex = 11
        Me.HorarioHabil.Text = "Siempre"
        Me.HorarioHabil.UseVisualStyleBackColor = False
        '
        'Titulo
        '
        Me.Titulo.BackColor = System.Drawing.Color.Transparent
        Me.Titulo.Location = New System.Drawing.Point(710, 9)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(178, 29)
        Me.Titulo.TabIndex = 22
        Me.Titulo.Text = "Configuración entrada auxiliar "
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'E_Aux
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.Titulo)
        Me.Controls.Add(Me.FrameInterface)
        Me.Controls.Add(Me.FrameNombre)
        Me.Controls.Add(Me.FrameUnidad)
        Me.Controls.Add(Me.FrameConversion)
        Me.Controls.Add(Me.FrameAlarma)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "E_Aux"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameAcciones.ResumeLayout(False)
        Me.FrameTexto.ResumeLayout(False)
        Me.FrameTexto.PerformLayout()
        Me.FrameNotificacion.ResumeLayout(False)
        Me.FrameNotificacion.PerformLayout()
        Me.FrameInterface.ResumeLayout(False)
        Me.FrameInterface.PerformLayout()
        Me.FrameNombre.ResumeLayout(False)
        Me.FrameNombre.PerformLayout()
        Me.FrameUnidad.ResumeLayout(False)
        Me.FrameUnidad.PerformLayout()
        Me.FrameConversion.ResumeLayout(False)
        Me.FrameConversion.PerformLayout()
        Me.FrameAlarma.ResumeLayout(False)
        Me.FrameAlarma.PerformLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameConsigna.ResumeLayout(False)
        Me.FrameConsigna.PerformLayout()
        Me.FrameFlag.ResumeLayout(False)
        Me.FrameHorario.ResumeLayout(False)
        Me.FrameHorario.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BotonNormal As System.Windows.Forms.Button
    Friend WithEvents BotonAlto As System.Windows.Forms.Button
    Friend WithEvents LabelFinal As System.Windows.Forms.Label
    Public WithEvents HoraFinal As UniversalConfigTool.CustomDateTimePicker
    Public WithEvents HoraInicio As CustomDateTimePicker
    Friend WithEvents LabelInicio As System.Windows.Forms.Label
    Friend WithEvents CheckDom As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckSab As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckVie As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckJue As UniversalConfigTool.CustomCheckBox
    Friend WithEvents BotonBajo As System.Windows.Forms.Button
    Friend WithEvents FrameAcciones As System.Windows.Forms.GroupBox
    Friend WithEvents RestHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AlarmaHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents Config3 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config2 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config1 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Config0 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotNone As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotGPRSVoz As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotGPRSSMS As UniversalConfigTool.CustomRadioButton
    Friend WithEvents TextoAlarma As System.Windows.Forms.TextBox
    Friend WithEvents NotGPRS As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotVoz As UniversalConfigTool.CustomRadioButton
    Friend WithEvents NotSMS As UniversalConfigTool.CustomRadioButton
    Friend WithEvents FrameTexto As System.Windows.Forms.GroupBox
    Friend WithEvents FrameNotificacion As System.Windows.Forms.GroupBox
    Friend WithEvents CheckMie As UniversalConfigTool.CustomCheckBox
    Friend WithEvents FrameInterface As System.Windows.Forms.GroupBox
    Friend WithEvents Int_Habil As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Int_NoHabil As UniversalConfigTool.CustomRadioButton
    Friend WithEvents FrameNombre As System.Windows.Forms.GroupBox
    Friend WithEvents Nombre As System.Windows.Forms.TextBox
    Friend WithEvents FrameUnidad As System.Windows.Forms.GroupBox
    Friend WithEvents Unidad As System.Windows.Forms.TextBox
    Friend WithEvents FrameConversion As System.Windows.Forms.GroupBox
    Friend WithEvents IE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReenvHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents FrameAlarma As System.Windows.Forms.GroupBox
    Friend WithEvents FrameFlag As System.Windows.Forms.GroupBox
    Friend WithEvents LabelTrue As System.Windows.Forms.Label
    Friend WithEvents FlagCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFlag As System.Windows.Forms.Label
    Friend WithEvents FrameHorario As System.Windows.Forms.GroupBox
    Friend WithEvents CheckMar As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckLun As UniversalConfigTool.CustomCheckBox
    Friend WithEvents HorarioHabil As UniversalConfigTool.CustomCheckBox
    Friend WithEvents EqIE As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EqFE As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FrameConsigna As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Persist As System.Windows.Forms.TextBox
    Friend WithEvents Histeresis As System.Windows.Forms.TextBox
    Friend WithEvents Minimo As System.Windows.Forms.TextBox
    Friend WithEvents Maximo As System.Windows.Forms.TextBox
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents ImagenAlarmaConfigurada_3 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenAlarmaConfigurada_2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenAlarmaConfigurada_1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenAlarmaConfigurada_0 As System.Windows.Forms.PictureBox

End Class
End Namespace
