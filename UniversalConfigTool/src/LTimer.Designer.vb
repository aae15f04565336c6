Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LTimer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LTimer))
        Me._FrameTimer_0 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_0 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_0 = New System.Windows.Forms.Button()
        Me._FrameHorario_0 = New System.Windows.Forms.GroupBox()
        Me._LabelDias_0 = New System.Windows.Forms.Label()
        Me._Period_0 = New System.Windows.Forms.TextBox()
        Me._LabelCada_0 = New System.Windows.Forms.Label()
        Me._TimerHabil_0 = New UniversalConfigTool.CustomCheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._FrameTimer_1 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_1 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_1 = New System.Windows.Forms.Button()
        Me._FrameHorario_1 = New System.Windows.Forms.GroupBox()
        Me._LabelDias_1 = New System.Windows.Forms.Label()
        Me._Period_1 = New System.Windows.Forms.TextBox()
        Me._LabelCada_1 = New System.Windows.Forms.Label()
        Me._TimerHabil_1 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_3 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_3 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_3 = New System.Windows.Forms.Button()
        Me._FrameHorario_3 = New System.Windows.Forms.GroupBox()
        Me._LabelDias_3 = New System.Windows.Forms.Label()
        Me._Period_3 = New System.Windows.Forms.TextBox()
        Me._LabelCada_3 = New System.Windows.Forms.Label()
        Me._TimerHabil_3 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_2 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_2 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_2 = New System.Windows.Forms.Button()
        Me._FrameHorario_2 = New System.Windows.Forms.GroupBox()
        Me._LabelDias_2 = New System.Windows.Forms.Label()
        Me._Period_2 = New System.Windows.Forms.TextBox()
        Me._LabelCada_2 = New System.Windows.Forms.Label()
        Me._TimerHabil_2 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_0.SuspendLayout()
        Me._FrameAcciones_0.SuspendLayout()
        Me._FrameHorario_0.SuspendLayout()
        Me._FrameTimer_1.SuspendLayout()
        Me._FrameAcciones_1.SuspendLayout()
        Me._FrameHorario_1.SuspendLayout()
        Me._FrameTimer_3.SuspendLayout()
        Me._FrameAcciones_3.SuspendLayout()
        Me._FrameHorario_3.SuspendLayout()
        Me._FrameTimer_2.SuspendLayout()
        Me._FrameAcciones_2.SuspendLayout()
        Me._FrameHorario_2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_FrameTimer_0
        '
        Me._FrameTimer_0.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_0.Controls.Add(Me._FrameAcciones_0)
        Me._FrameTimer_0.Controls.Add(Me._FrameHorario_0)
        Me._FrameTimer_0.Controls.Add(Me._TimerHabil_0)
        Me._FrameTimer_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_0.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_0.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_0.Location = New System.Drawing.Point(12, 15)
        Me._FrameTimer_0.Name = "_FrameTimer_0"
        Me._FrameTimer_0.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_0.TabIndex = 11
        Me._FrameTimer_0.TabStop = False
        Me._FrameTimer_0.Text = "Temporizador 0"
        '
        '_FrameAcciones_0
        '
        Me._FrameAcciones_0.Controls.Add(Me._BotonEditar_0)
        Me._FrameAcciones_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_0.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_0.Location = New System.Drawing.Point(9, 166)
        Me._FrameAcciones_0.Name = "_FrameAcciones_0"
        Me._FrameAcciones_0.Size = New System.Drawing.Size(346, 66)
        Me._FrameAcciones_0.TabIndex = 17
        Me._FrameAcciones_0.TabStop = False
        Me._FrameAcciones_0.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_0
        '
        Me._BotonEditar_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_0.BackgroundImage = CType(resources.GetObject("_BotonEditar_0.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_0.FlatAppearance.BorderSize = 0
        Me._BotonEditar_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_0.Location = New System.Drawing.Point(17, 23)
        Me._BotonEditar_0.Name = "_BotonEditar_0"
        Me._BotonEditar_0.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_0.TabIndex = 0
        Me._BotonEditar_0.Text = "Editar"
        Me._BotonEditar_0.UseVisualStyleBackColor = False
        '
        '_FrameHorario_0
        '
        Me._FrameHorario_0.Controls.Add(Me._LabelDias_0)
        Me._FrameHorario_0.Controls.Add(Me._Period_0)
        Me._FrameHorario_0.Controls.Add(Me._LabelCada_0)
        Me._FrameHorario_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_0.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_0.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_0.Name = "_FrameHorario_0"
        Me._FrameHorario_0.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_0.TabIndex = 16
        Me._FrameHorario_0.TabStop = False
        Me._FrameHorario_0.Text = "Periodo"
        '
        '_LabelDias_0
        '
        Me._LabelDias_0.AutoSize = True
        Me._LabelDias_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelDias_0.Location = New System.Drawing.Point(206, 47)
        Me._LabelDias_0.Name = "_LabelDias_0"
        Me._LabelDias_0.Size = New System.Drawing.Size(29, 15)
        Me._LabelDias_0.TabIndex = 16
        Me._LabelDias_0.Text = "Dias"
        '
        '_Period_0
        '
        Me._Period_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me._Period_0.Location = New System.Drawing.Point(153, 44)
        Me._Period_0.MaxLength = 4
        Me._Period_0.Name = "_Period_0"
        Me._Period_0.Size = New System.Drawing.Size(47, 23)
        Me._Period_0.TabIndex = 16
        Me._Period_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_LabelCada_0
        '
        Me._LabelCada_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelCada_0.Location = New System.Drawing.Point(57, 47)
        Me._LabelCada_0.Name = "_LabelCada_0"
        Me._LabelCada_0.Size = New System.Drawing.Size(90, 15)
        Me._LabelCada_0.TabIndex = 17
        Me._LabelCada_0.Text = "Ejecutar cada:"
        Me._LabelCada_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_0
        '
        Me._TimerHabil_0.AutoSize = True
        Me._TimerHabil_0.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_0.FillImage = Nothing
        Me._TimerHabil_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_0.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_0.Name = "_TimerHabil_0"
        Me._TimerHabil_0.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_0.TabIndex = 11
        Me._TimerHabil_0.Text = "Habilitar temporiz."
        Me._TimerHabil_0.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        '_FrameTimer_1
        '
        Me._FrameTimer_1.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_1.Controls.Add(Me._FrameAcciones_1)
        Me._FrameTimer_1.Controls.Add(Me._FrameHorario_1)
        Me._FrameTimer_1.Controls.Add(Me._TimerHabil_1)
        Me._FrameTimer_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_1.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_1.Location = New System.Drawing.Point(392, 15)
        Me._FrameTimer_1.Name = "_FrameTimer_1"
        Me._FrameTimer_1.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_1.TabIndex = 18
        Me._FrameTimer_1.TabStop = False
        Me._FrameTimer_1.Text = "Temporizador 1"
        '
        '_FrameAcciones_1
        '
        Me._FrameAcciones_1.Controls.Add(Me._BotonEditar_1)
        Me._FrameAcciones_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_1.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_1.Location = New System.Drawing.Point(9, 166)
        Me._FrameAcciones_1.Name = "_FrameAcciones_1"
        Me._FrameAcciones_1.Size = New System.Drawing.Size(346, 66)
        Me._FrameAcciones_1.TabIndex = 17
        Me._FrameAcciones_1.TabStop = False
        Me._FrameAcciones_1.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_1
        '
        Me._BotonEditar_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_1.BackgroundImage = CType(resources.GetObject("_BotonEditar_1.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_1.FlatAppearance.BorderSize = 0
        Me._BotonEditar_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_1.Location = New System.Drawing.Point(17, 23)
        Me._BotonEditar_1.Name = "_BotonEditar_1"
        Me._BotonEditar_1.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_1.TabIndex = 0
        Me._BotonEditar_1.Text = "Editar"
        Me._BotonEditar_1.UseVisualStyleBackColor = False
        '
        '_FrameHorario_1
        '
        Me._FrameHorario_1.Controls.Add(Me._LabelDias_1)
        Me._FrameHorario_1.Controls.Add(Me._Period_1)
        Me._FrameHorario_1.Controls.Add(Me._LabelCada_1)
        Me._FrameHorario_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_1.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_1.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_1.Name = "_FrameHorario_1"
        Me._FrameHorario_1.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_1.TabIndex = 16
        Me._FrameHorario_1.TabStop = False
        Me._FrameHorario_1.Text = "Periodo"
        '
        '_LabelDias_1
        '
        Me._LabelDias_1.AutoSize = True
        Me._LabelDias_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelDias_1.Location = New System.Drawing.Point(205, 47)
        Me._LabelDias_1.Name = "_LabelDias_1"
        Me._LabelDias_1.Size = New System.Drawing.Size(29, 15)
        Me._LabelDias_1.TabIndex = 16
        Me._LabelDias_1.Text = "Dias"
        '
        '_Period_1
        '
        Me._Period_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me._Period_1.Location = New System.Drawing.Point(153, 44)
        Me._Period_1.MaxLength = 4
        Me._Period_1.Name = "_Period_1"
        Me._Period_1.Size = New System.Drawing.Size(47, 23)
        Me._Period_1.TabIndex = 16
        Me._Period_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_LabelCada_1
        '
        Me._LabelCada_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelCada_1.Location = New System.Drawing.Point(57, 47)
        Me._LabelCada_1.Name = "_LabelCada_1"
        Me._LabelCada_1.Size = New System.Drawing.Size(90, 15)
        Me._LabelCada_1.TabIndex = 17
        Me._LabelCada_1.Text = "Ejecutar cada:"
        Me._LabelCada_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_1
        '
        Me._TimerHabil_1.AutoSize = True
        Me._TimerHabil_1.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_1.FillImage = Nothing
        Me._TimerHabil_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_1.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_1.Name = "_TimerHabil_1"
        Me._TimerHabil_1.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_1.TabIndex = 11
        Me._TimerHabil_1.Text = "Habilitar temporiz."
        Me._TimerHabil_1.UseVisualStyleBackColor = True
        '
        '_FrameTimer_3
        '
        Me._FrameTimer_3.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_3.Controls.Add(Me._FrameAcciones_3)
        Me._FrameTimer_3.Controls.Add(Me._FrameHorario_3)
        Me._FrameTimer_3.Controls.Add(Me._TimerHabil_3)
        Me._FrameTimer_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_3.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_3.Location = New System.Drawing.Point(392, 288)
        Me._FrameTimer_3.Name = "_FrameTimer_3"
        Me._FrameTimer_3.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_3.TabIndex = 20
        Me._FrameTimer_3.TabStop = False
        Me._FrameTimer_3.Text = "Temporizador 3"
        '
        '_FrameAcciones_3
        '
        Me._FrameAcciones_3.Controls.Add(Me._BotonEditar_3)
        Me._FrameAcciones_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_3.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_3.Location = New System.Drawing.Point(9, 166)
        Me._FrameAcciones_3.Name = "_FrameAcciones_3"
        Me._FrameAcciones_3.Size = New System.Drawing.Size(346, 66)
        Me._FrameAcciones_3.TabIndex = 17
        Me._FrameAcciones_3.TabStop = False
        Me._FrameAcciones_3.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_3
        '
        Me._BotonEditar_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_3.BackgroundImage = CType(resources.GetObject("_BotonEditar_3.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_3.FlatAppearance.BorderSize = 0
        Me._BotonEditar_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_3.Location = New System.Drawing.Point(17, 23)
        Me._BotonEditar_3.Name = "_BotonEditar_3"
        Me._BotonEditar_3.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_3.TabIndex = 0
        Me._BotonEditar_3.Text = "Editar"
        Me._BotonEditar_3.UseVisualStyleBackColor = False
        '
        '_FrameHorario_3
        '
        Me._FrameHorario_3.Controls.Add(Me._LabelDias_3)
        Me._FrameHorario_3.Controls.Add(Me._Period_3)
        Me._FrameHorario_3.Controls.Add(Me._LabelCada_3)
        Me._FrameHorario_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_3.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_3.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_3.Name = "_FrameHorario_3"
        Me._FrameHorario_3.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_3.TabIndex = 16
        Me._FrameHorario_3.TabStop = False
        Me._FrameHorario_3.Text = "Periodo"
        '
        '_LabelDias_3
        '
        Me._LabelDias_3.AutoSize = True
        Me._LabelDias_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelDias_3.Location = New System.Drawing.Point(206, 47)
        Me._LabelDias_3.Name = "_LabelDias_3"
        Me._LabelDias_3.Size = New System.Drawing.Size(29, 15)
        Me._LabelDias_3.TabIndex = 16
        Me._LabelDias_3.Text = "Dias"
        '
        '_Period_3
        '
        Me._Period_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me._Period_3.Location = New System.Drawing.Point(153, 44)
        Me._Period_3.MaxLength = 4
        Me._Period_3.Name = "_Period_3"
        Me._Period_3.Size = New System.Drawing.Size(47, 23)
        Me._Period_3.TabIndex = 16
        Me._Period_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_LabelCada_3
        '
        Me._LabelCada_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelCada_3.Location = New System.Drawing.Point(57, 47)
        Me._LabelCada_3.Name = "_LabelCada_3"
        Me._LabelCada_3.Size = New System.Drawing.Size(90, 15)
        Me._LabelCada_3.TabIndex = 17
        Me._LabelCada_3.Text = "Ejecutar cada:"
        Me._LabelCada_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_3
        '
        Me._TimerHabil_3.AutoSize = True
        Me._TimerHabil_3.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_3.FillImage = Nothing
        Me._TimerHabil_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_3.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_3.Name = "_TimerHabil_3"
        Me._TimerHabil_3.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_3.TabIndex = 11
        Me._TimerHabil_3.Text = "Habilitar temporiz."
        Me._TimerHabil_3.UseVisualStyleBackColor = True
        '
        '_FrameTimer_2
        '
        Me._FrameTimer_2.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_2.Controls.Add(Me._FrameAcciones_2)
        Me._FrameTimer_2.Controls.Add(Me._FrameHorario_2)
        Me._FrameTimer_2.Controls.Add(Me._TimerHabil_2)
        Me._FrameTimer_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_2.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_2.Location = New System.Drawing.Point(12, 288)
        Me._FrameTimer_2.Name = "_FrameTimer_2"
        Me._FrameTimer_2.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_2.TabIndex = 19
        Me._FrameTimer_2.TabStop = False
        Me._FrameTimer_2.Text = "Temporizador 2"
        '
        '_FrameAcciones_2
        '
        Me._FrameAcciones_2.Controls.Add(Me._BotonEditar_2)
        Me._FrameAcciones_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_2.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_2.Location = New System.Drawing.Point(9, 166)
        Me._FrameAcciones_2.Name = "_FrameAcciones_2"
        Me._FrameAcciones_2.Size = New System.Drawing.Size(346, 66)
        Me._FrameAcciones_2.TabIndex = 17
        Me._FrameAcciones_2.TabStop = False
        Me._FrameAcciones_2.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_2
        '
        Me._BotonEditar_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_2.BackgroundImage = CType(resources.GetObject("_BotonEditar_2.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_2.FlatAppearance.BorderSize = 0
        Me._BotonEditar_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_2.Location = New System.Drawing.Point(17, 23)
        Me._BotonEditar_2.Name = "_BotonEditar_2"
        Me._BotonEditar_2.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_2.TabIndex = 0
        Me._BotonEditar_2.Text = "Editar"
        Me._BotonEditar_2.UseVisualStyleBackColor = False
        '
        '_FrameHorario_2
        '
        Me._FrameHorario_2.Controls.Add(Me._LabelDias_2)
        Me._FrameHorario_2.Controls.Add(Me._Period_2)
        Me._FrameHorario_2.Controls.Add(Me._LabelCada_2)
        Me._FrameHorario_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_2.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_2.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_2.Name = "_FrameHorario_2"
        Me._FrameHorario_2.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_2.TabIndex = 16
        Me._FrameHorario_2.TabStop = False
        Me._FrameHorario_2.Text = "Periodo"
        '
        '_LabelDias_2
        '
        Me._LabelDias_2.AutoSize = True
        Me._LabelDias_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelDias_2.Location = New System.Drawing.Point(206, 47)
        Me._LabelDias_2.Name = "_LabelDias_2"
        Me._LabelDias_2.Size = New System.Drawing.Size(29, 15)
        Me._LabelDias_2.TabIndex = 16
        Me._LabelDias_2.Text = "Dias"
        '
        '_Period_2
        '
        Me._Period_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me._Period_2.Location = New System.Drawing.Point(153, 44)
        Me._Period_2.MaxLength = 4
        Me._Period_2.Name = "_Period_2"
        Me._Period_2.Size = New System.Drawing.Size(47, 23)
        Me._Period_2.TabIndex = 16
        Me._Period_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_LabelCada_2
        '
        Me._LabelCada_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelCada_2.Location = New System.Drawing.Point(57, 47)
        Me._LabelCada_2.Name = "_LabelCada_2"
        Me._LabelCada_2.Size = New System.Drawing.Size(90, 15)
        Me._LabelCada_2.TabIndex = 17
        Me._LabelCada_2.Text = "Ejecutar cada:"
        Me._LabelCada_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_2
        '
        Me._TimerHabil_2.AutoSize = True
        Me._TimerHabil_2.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_2.FillImage = Nothing
        Me._TimerHabil_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_2.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_2.Name = "_TimerHabil_2"
        Me._TimerHabil_2.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_2.TabIndex = 11
        Me._TimerHabil_2.Text = "Habilitar temporiz."
        Me._TimerHabil_2.UseVisualStyleBackColor = True
        '
        'LTimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me._FrameTimer_3)
        Me.Controls.Add(Me._FrameTimer_2)
        Me.Controls.Add(Me._FrameTimer_1)
        Me.Controls.Add(Me._FrameTimer_0)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "LTimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me._FrameTimer_0.ResumeLayout(False)
        Me._FrameTimer_0.PerformLayout()
        Me._FrameAcciones_0.ResumeLayout(False)
        Me._FrameHorario_0.ResumeLayout(False)
        Me._FrameHorario_0.PerformLayout()
        Me._FrameTimer_1.ResumeLayout(False)
        Me._FrameTimer_1.PerformLayout()
        Me._FrameAcciones_1.ResumeLayout(False)
        Me._FrameHorario_1.ResumeLayout(False)
        Me._FrameHorario_1.PerformLayout()
        Me._FrameTimer_3.ResumeLayout(False)
        Me._FrameTimer_3.PerformLayout()
        Me._FrameAcciones_3.ResumeLayout(False)
        Me._FrameHorario_3.ResumeLayout(False)
        Me._FrameHorario_3.PerformLayout()
        Me._FrameTimer_2.ResumeLayout(False)
        Me._FrameTimer_2.PerformLayout()
        Me._FrameAcciones_2.ResumeLayout(False)
        Me._FrameHorario_2.ResumeLayout(False)
        Me._FrameHorario_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents _FrameTimer_0 As GroupBox
    Friend WithEvents _TimerHabil_0 As CustomCheckBox
    Friend WithEvents _FrameAcciones_0 As GroupBox
    Friend WithEvents _FrameHorario_0 As GroupBox
    Friend WithEvents _BotonEditar_0 As Button
    Friend WithEvents _LabelDias_0 As Label
    Friend WithEvents _Period_0 As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents _LabelCada_0 As Label
    Friend WithEvents _FrameTimer_1 As GroupBox
    Friend WithEvents _FrameAcciones_1 As GroupBox
    Friend WithEvents _BotonEditar_1 As Button
    Friend WithEvents _FrameHorario_1 As GroupBox
    Friend WithEvents _LabelDias_1 As Label
    Friend WithEvents _Period_1 As TextBox
    Friend WithEvents _LabelCada_1 As Label
    Friend WithEvents _TimerHabil_1 As CustomCheckBox
    Friend WithEvents _FrameTimer_3 As GroupBox
    Friend WithEvents _FrameAcciones_3 As GroupBox
    Friend WithEvents _BotonEditar_3 As Button
    Friend WithEvents _FrameHorario_3 As GroupBox
    Friend WithEvents _LabelDias_3 As Label
    Friend WithEvents _Period_3 As TextBox
    Friend WithEvents _LabelCada_3 As Label
    Friend WithEvents _TimerHabil_3 As CustomCheckBox
    Friend WithEvents _FrameTimer_2 As GroupBox
    Friend WithEvents _FrameAcciones_2 As GroupBox
    Friend WithEvents _BotonEditar_2 As Button
    Friend WithEvents _FrameHorario_2 As GroupBox
    Friend WithEvents _LabelDias_2 As Label
    Friend WithEvents _Period_2 As TextBox
    Friend WithEvents _LabelCada_2 As Label
    Friend WithEvents _TimerHabil_2 As CustomCheckBox
End Class
End Namespace
