Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LevelWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LevelWizard))
        Me.Aceptar = New System.Windows.Forms.Button()
        Me.Cancelar = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.FrameAlturaSondaNivel = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ImagenAlturaNivel = New System.Windows.Forms.PictureBox()
        Me.AlturaSondaNivel = New System.Windows.Forms.TextBox()
        Me.FrameChar = New System.Windows.Forms.GroupBox()
        Me.ComboModel = New System.Windows.Forms.ComboBox()
        Me.LabelModel = New System.Windows.Forms.Label()
        Me.Labelm1 = New System.Windows.Forms.Label()
        Me.Labelm = New System.Windows.Forms.Label()
        Me.Maximo = New System.Windows.Forms.TextBox()
        Me.Minimo = New System.Windows.Forms.TextBox()
        Me.ComboInt = New System.Windows.Forms.ComboBox()
        Me.LabelMax = New System.Windows.Forms.Label()
        Me.LabelMin = New System.Windows.Forms.Label()
        Me.LabelInt = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.FrameAlturaSondaNivel.SuspendLayout()
        CType(Me.ImagenAlturaNivel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameChar.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.SuspendLayout()
        '
        'Aceptar
        '
        Me.Aceptar.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Aceptar.BackgroundImage = CType(resources.GetObject("Aceptar.BackgroundImage"), System.Drawing.Image)
        Me.Aceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Aceptar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Aceptar.FlatAppearance.BorderSize = 0
        Me.Aceptar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Aceptar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Aceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Aceptar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aceptar.ForeColor = System.Drawing.Color.White
        Me.Aceptar.Location = New System.Drawing.Point(35, 407)
        Me.Aceptar.Name = "Aceptar"
        Me.Aceptar.Size = New System.Drawing.Size(104, 29)
        Me.Aceptar.TabIndex = 2
        Me.Aceptar.Text = "Aceptar"
        Me.Aceptar.UseVisualStyleBackColor = False
        '
        'Cancelar
        '
        Me.Cancelar.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Cancelar.BackgroundImage = CType(resources.GetObject("Cancelar.BackgroundImage"), System.Drawing.Image)
        Me.Cancelar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancelar.FlatAppearance.BorderSize = 0
        Me.Cancelar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cancelar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cancelar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancelar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancelar.ForeColor = System.Drawing.Color.White
        Me.Cancelar.Location = New System.Drawing.Point(195, 407)
        Me.Cancelar.Name = "Cancelar"
        Me.Cancelar.Size = New System.Drawing.Size(104, 29)
        Me.Cancelar.TabIndex = 3
        Me.Cancelar.Text = "Cancelar"
        Me.Cancelar.UseVisualStyleBackColor = False
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameAlturaSondaNivel)
        Me.PanelContenedorFormulario.Controls.Add(Me.FrameChar)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.Cancelar)
        Me.PanelContenedorFormulario.Controls.Add(Me.Aceptar)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(330, 450)
        Me.PanelContenedorFormulario.TabIndex = 11
        '
        'FrameAlturaSondaNivel
        '
        Me.FrameAlturaSondaNivel.BackColor = System.Drawing.Color.Transparent
        Me.FrameAlturaSondaNivel.BackgroundImage = CType(resources.GetObject("FrameAlturaSondaNivel.BackgroundImage"), System.Drawing.Image)
        Me.FrameAlturaSondaNivel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAlturaSondaNivel.Controls.Add(Me.Label4)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.ImagenAlturaNivel)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.AlturaSondaNivel)
        Me.FrameAlturaSondaNivel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAlturaSondaNivel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAlturaSondaNivel.ForeColor = System.Drawing.Color.White
        Me.FrameAlturaSondaNivel.Location = New System.Drawing.Point(11, 157)
        Me.FrameAlturaSondaNivel.Name = "FrameAlturaSondaNivel"
        Me.FrameAlturaSondaNivel.Size = New System.Drawing.Size(306, 240)
        Me.FrameAlturaSondaNivel.TabIndex = 439
        Me.FrameAlturaSondaNivel.TabStop = False
        Me.FrameAlturaSondaNivel.Text = "Altura sonda"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(262, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "m"
        '
        'ImagenAlturaNivel
        '
        Me.ImagenAlturaNivel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImagenAlturaNivel.Image = CType(resources.GetObject("ImagenAlturaNivel.Image"), System.Drawing.Image)
        Me.ImagenAlturaNivel.Location = New System.Drawing.Point(12, 24)
        Me.ImagenAlturaNivel.Name = "ImagenAlturaNivel"
        Me.ImagenAlturaNivel.Size = New System.Drawing.Size(163, 202)
        Me.ImagenAlturaNivel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImagenAlturaNivel.TabIndex = 76
        Me.ImagenAlturaNivel.TabStop = False
        '
        'AlturaSondaNivel
        '
        Me.AlturaSondaNivel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AlturaSondaNivel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlturaSondaNivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlturaSondaNivel.ForeColor = System.Drawing.Color.White
        Me.AlturaSondaNivel.Location = New System.Drawing.Point(181, 45)
        Me.AlturaSondaNivel.MaxLength = 5
        Me.AlturaSondaNivel.Name = "AlturaSondaNivel"
        Me.AlturaSondaNivel.Size = New System.Drawing.Size(75, 23)
        Me.AlturaSondaNivel.TabIndex = 0
        Me.AlturaSondaNivel.Text = "0"
        '
        'FrameChar
        '
        Me.FrameChar.BackColor = System.Drawing.Color.Transparent
        Me.FrameChar.BackgroundImage = CType(resources.GetObject("FrameChar.BackgroundImage"), System.Drawing.Image)
        Me.FrameChar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameChar.Controls.Add(Me.ComboModel)
        Me.FrameChar.Controls.Add(Me.LabelModel)
        Me.FrameChar.Controls.Add(Me.Labelm1)
        Me.FrameChar.Controls.Add(Me.Labelm)
        Me.FrameChar.Controls.Add(Me.Maximo)
        Me.FrameChar.Controls.Add(Me.Minimo)
        Me.FrameChar.Controls.Add(Me.ComboInt)
        Me.FrameChar.Controls.Add(Me.LabelMax)
        Me.FrameChar.Controls.Add(Me.LabelMin)
        Me.FrameChar.Controls.Add(Me.LabelInt)
        Me.FrameChar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameChar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameChar.ForeColor = System.Drawing.Color.White
        Me.FrameChar.Location = New System.Drawing.Point(11, 31)
        Me.FrameChar.Name = "FrameChar"
        Me.FrameChar.Size = New System.Drawing.Size(306, 120)
        Me.FrameChar.TabIndex = 63
        Me.FrameChar.TabStop = False
        Me.FrameChar.Text = "Caracteristicas de la sonda"
        '
        'ComboModel
        '
        Me.ComboModel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboModel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboModel.ForeColor = System.Drawing.Color.White
        Me.ComboModel.FormattingEnabled = True
        Me.ComboModel.Location = New System.Drawing.Point(128, 18)
        Me.ComboModel.Name = "ComboModel"
        Me.ComboModel.Size = New System.Drawing.Size(128, 23)
        Me.ComboModel.TabIndex = 13
        '
        'LabelModel
        '
        Me.LabelModel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModel.Location = New System.Drawing.Point(32, 21)
        Me.LabelModel.Name = "LabelModel"
        Me.LabelModel.Size = New System.Drawing.Size(95, 20)
        Me.LabelModel.TabIndex = 12
        Me.LabelModel.Text = "Modelo:"
        Me.LabelModel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Labelm1
        '
        Me.Labelm1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelm1.Location = New System.Drawing.Point(209, 89)
        Me.Labelm1.Name = "Labelm1"
        Me.Labelm1.Size = New System.Drawing.Size(38, 20)
        Me.Labelm1.TabIndex = 11
        Me.Labelm1.Text = "m"
        '
        'Labelm
        '
        Me.Labelm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelm.Location = New System.Drawing.Point(209, 66)
        Me.Labelm.Name = "Labelm"
        Me.Labelm.Size = New System.Drawing.Size(38, 20)
        Me.Labelm.TabIndex = 10
        Me.Labelm.Text = "m"
        '
        'Maximo
        '
        Me.Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Maximo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maximo.ForeColor = System.Drawing.Color.White
        Me.Maximo.Location = New System.Drawing.Point(128, 87)
        Me.Maximo.MaxLength = 9
        Me.Maximo.Name = "Maximo"
        Me.Maximo.Size = New System.Drawing.Size(80, 23)
        Me.Maximo.TabIndex = 9
        Me.Maximo.Text = "0"
        '
        'Minimo
        '
        Me.Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Minimo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minimo.ForeColor = System.Drawing.Color.White
        Me.Minimo.Location = New System.Drawing.Point(128, 64)
        Me.Minimo.MaxLength = 9
        Me.Minimo.Name = "Minimo"
        Me.Minimo.Size = New System.Drawing.Size(80, 23)
        Me.Minimo.TabIndex = 8
        Me.Minimo.Text = "0"
        '
        'ComboInt
        '
        Me.ComboInt.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboInt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboInt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboInt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboInt.ForeColor = System.Drawing.Color.White
        Me.ComboInt.FormattingEnabled = True
        Me.ComboInt.Location = New System.Drawing.Point(128, 41)
        Me.ComboInt.Name = "ComboInt"
        Me.ComboInt.Size = New System.Drawing.Size(80, 23)
        Me.ComboInt.TabIndex = 7
        '
        'LabelMax
        '
        Me.LabelMax.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMax.Location = New System.Drawing.Point(29, 89)
        Me.LabelMax.Name = "LabelMax"
        Me.LabelMax.Size = New System.Drawing.Size(98, 20)
        Me.LabelMax.TabIndex = 4
        Me.LabelMax.Text = "Rango maximo:"
        Me.LabelMax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelMin
        '
        Me.LabelMin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMin.Location = New System.Drawing.Point(29, 66)
        Me.LabelMin.Name = "LabelMin"
        Me.LabelMin.Size = New System.Drawing.Size(98, 20)
        Me.LabelMin.TabIndex = 3
        Me.LabelMin.Text = "Rango minimo:"
        Me.LabelMin.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelInt
        '
        Me.LabelInt.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInt.Location = New System.Drawing.Point(32, 44)
        Me.LabelInt.Name = "LabelInt"
        Me.LabelInt.Size = New System.Drawing.Size(95, 20)
        Me.LabelInt.TabIndex = 2
        Me.LabelInt.Text = "Interfaz:"
        Me.LabelInt.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.TituloVentana.Text = "Asistente sonda nivel"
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
        'LevelWizard
        '
        Me.AcceptButton = Me.Aceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.Cancelar
        Me.ClientSize = New System.Drawing.Size(330, 450)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LevelWizard"
        Me.ShowInTaskbar = False
        Me.Text = "Clave de acceso"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.FrameAlturaSondaNivel.ResumeLayout(False)
        Me.FrameAlturaSondaNivel.PerformLayout()
        CType(Me.ImagenAlturaNivel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameChar.ResumeLayout(False)
        Me.FrameChar.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Aceptar As System.Windows.Forms.Button
    Friend WithEvents Cancelar As System.Windows.Forms.Button
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents FrameChar As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMax As System.Windows.Forms.Label
    Friend WithEvents LabelMin As System.Windows.Forms.Label
    Friend WithEvents LabelInt As System.Windows.Forms.Label
    Friend WithEvents ComboInt As System.Windows.Forms.ComboBox
    Friend WithEvents Maximo As System.Windows.Forms.TextBox
    Friend WithEvents Minimo As System.Windows.Forms.TextBox
    Friend WithEvents Labelm1 As System.Windows.Forms.Label
    Friend WithEvents Labelm As System.Windows.Forms.Label
    Friend WithEvents FrameAlturaSondaNivel As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ImagenAlturaNivel As System.Windows.Forms.PictureBox
    Friend WithEvents AlturaSondaNivel As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboModel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelModel As System.Windows.Forms.Label
End Class
End Namespace
