Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Blank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Blank))
        Me.AO_FrameNombre = New System.Windows.Forms.GroupBox()
        Me.AO_Nombre = New System.Windows.Forms.TextBox()
        Me.AO_FrameUnidad = New System.Windows.Forms.GroupBox()
        Me.AO_Unidad = New System.Windows.Forms.TextBox()
        Me.AO_FrameConversion = New System.Windows.Forms.GroupBox()
        Me.AO_EqFE = New System.Windows.Forms.TextBox()
        Me.AO_EqIE = New System.Windows.Forms.TextBox()
        Me.AO_Label4 = New System.Windows.Forms.Label()
        Me.AO_Label3 = New System.Windows.Forms.Label()
        Me.AO_FE = New System.Windows.Forms.TextBox()
        Me.AO_Label2 = New System.Windows.Forms.Label()
        Me.AO_IE = New System.Windows.Forms.TextBox()
        Me.AO_Label1 = New System.Windows.Forms.Label()
        Me.AO_FrameNombre.SuspendLayout()
        Me.AO_FrameUnidad.SuspendLayout()
        Me.AO_FrameConversion.SuspendLayout()
        Me.SuspendLayout()
        '
        'AO_FrameNombre
        '
        Me.AO_FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.AO_FrameNombre.BackgroundImage = CType(resources.GetObject("AO_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.AO_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AO_FrameNombre.Controls.Add(Me.AO_Nombre)
        Me.AO_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AO_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FrameNombre.ForeColor = System.Drawing.Color.White
        Me.AO_FrameNombre.Location = New System.Drawing.Point(327, 195)
        Me.AO_FrameNombre.Name = "AO_FrameNombre"
        Me.AO_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.AO_FrameNombre.TabIndex = 28
        Me.AO_FrameNombre.TabStop = False
        Me.AO_FrameNombre.Text = "Nombre"
        '
        'AO_Nombre
        '
        Me.AO_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Nombre.ForeColor = System.Drawing.Color.White
        Me.AO_Nombre.Location = New System.Drawing.Point(28, 21)
        Me.AO_Nombre.MaxLength = 31
        Me.AO_Nombre.Name = "AO_Nombre"
        Me.AO_Nombre.Size = New System.Drawing.Size(206, 23)
        Me.AO_Nombre.TabIndex = 0
        '
        'AO_FrameUnidad
        '
        Me.AO_FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.AO_FrameUnidad.BackgroundImage = CType(resources.GetObject("AO_FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Me.AO_FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AO_FrameUnidad.Controls.Add(Me.AO_Unidad)
        Me.AO_FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AO_FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FrameUnidad.ForeColor = System.Drawing.Color.White
        Me.AO_FrameUnidad.Location = New System.Drawing.Point(607, 195)
        Me.AO_FrameUnidad.Name = "AO_FrameUnidad"
        Me.AO_FrameUnidad.Size = New System.Drawing.Size(132, 57)
        Me.AO_FrameUnidad.TabIndex = 29
        Me.AO_FrameUnidad.TabStop = False
        Me.AO_FrameUnidad.Text = "Unidad"
        '
        'AO_Unidad
        '
        Me.AO_Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Unidad.ForeColor = System.Drawing.Color.White
        Me.AO_Unidad.Location = New System.Drawing.Point(28, 21)
        Me.AO_Unidad.MaxLength = 9
        Me.AO_Unidad.Name = "AO_Unidad"
        Me.AO_Unidad.Size = New System.Drawing.Size(75, 23)
        Me.AO_Unidad.TabIndex = 0
        '
        'AO_FrameConversion
        '
        Me.AO_FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.AO_FrameConversion.BackgroundImage = CType(resources.GetObject("AO_FrameConversion.BackgroundImage"), System.Drawing.Image)
        Me.AO_FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AO_FrameConversion.Controls.Add(Me.AO_EqFE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_EqIE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label4)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label3)
        Me.AO_FrameConversion.Controls.Add(Me.AO_FE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label2)
        Me.AO_FrameConversion.Controls.Add(Me.AO_IE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label1)
        Me.AO_FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AO_FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FrameConversion.ForeColor = System.Drawing.Color.White
        Me.AO_FrameConversion.Location = New System.Drawing.Point(327, 252)
        Me.AO_FrameConversion.Name = "AO_FrameConversion"
        Me.AO_FrameConversion.Size = New System.Drawing.Size(546, 84)
        Me.AO_FrameConversion.TabIndex = 30
        Me.AO_FrameConversion.TabStop = False
        Me.AO_FrameConversion.Text = "Parámetros conversión a unidad de ingeniería"
        '
        'AO_EqFE
        '
        Me.AO_EqFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_EqFE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_EqFE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_EqFE.ForeColor = System.Drawing.Color.White
        Me.AO_EqFE.Location = New System.Drawing.Point(401, 47)
        Me.AO_EqFE.Name = "AO_EqFE"
        Me.AO_EqFE.Size = New System.Drawing.Size(84, 23)
        Me.AO_EqFE.TabIndex = 5
        '
        'AO_EqIE
        '
        Me.AO_EqIE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_EqIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_EqIE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_EqIE.ForeColor = System.Drawing.Color.White
        Me.AO_EqIE.Location = New System.Drawing.Point(401, 25)
        Me.AO_EqIE.Name = "AO_EqIE"
        Me.AO_EqIE.Size = New System.Drawing.Size(84, 23)
        Me.AO_EqIE.TabIndex = 7
        '
        'AO_Label4
        '
        Me.AO_Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label4.Location = New System.Drawing.Point(176, 50)
        Me.AO_Label4.Name = "AO_Label4"
        Me.AO_Label4.Size = New System.Drawing.Size(222, 20)
        Me.AO_Label4.TabIndex = 8
        Me.AO_Label4.Text = "--> Equivalencia en unidad ingeniería:"
        Me.AO_Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AO_Label3
        '
        Me.AO_Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label3.Location = New System.Drawing.Point(176, 28)
        Me.AO_Label3.Name = "AO_Label3"
        Me.AO_Label3.Size = New System.Drawing.Size(222, 20)
        Me.AO_Label3.TabIndex = 6
        Me.AO_Label3.Text = "--> Equivalencia en unidad ingeniería:"
        Me.AO_Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AO_FE
        '
        Me.AO_FE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_FE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_FE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FE.ForeColor = System.Drawing.Color.White
        Me.AO_FE.Location = New System.Drawing.Point(103, 47)
        Me.AO_FE.Name = "AO_FE"
        Me.AO_FE.Size = New System.Drawing.Size(66, 23)
        Me.AO_FE.TabIndex = 3
        '
        'AO_Label2
        '
        Me.AO_Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label2.Location = New System.Drawing.Point(6, 50)
        Me.AO_Label2.Name = "AO_Label2"
        Me.AO_Label2.Size = New System.Drawing.Size(94, 20)
        Me.AO_Label2.TabIndex = 4
        Me.AO_Label2.Text = "Fondo escala:"
        Me.AO_Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AO_IE
        '
        Me.AO_IE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_IE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_IE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_IE.ForeColor = System.Drawing.Color.White
        Me.AO_IE.Location = New System.Drawing.Point(103, 25)
        Me.AO_IE.Name = "AO_IE"
        Me.AO_IE.Size = New System.Drawing.Size(66, 23)
        Me.AO_IE.TabIndex = 0
        '
        'AO_Label1
        '
        Me.AO_Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label1.Location = New System.Drawing.Point(6, 28)
        Me.AO_Label1.Name = "AO_Label1"
        Me.AO_Label1.Size = New System.Drawing.Size(94, 20)
        Me.AO_Label1.TabIndex = 2
        Me.AO_Label1.Text = "Inicio escala:"
        Me.AO_Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Blank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 530)
        Me.Controls.Add(Me.AO_FrameNombre)
        Me.Controls.Add(Me.AO_FrameUnidad)
        Me.Controls.Add(Me.AO_FrameConversion)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Blank"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.AO_FrameNombre.ResumeLayout(False)
        Me.AO_FrameNombre.PerformLayout()
        Me.AO_FrameUnidad.ResumeLayout(False)
        Me.AO_FrameUnidad.PerformLayout()
        Me.AO_FrameConversion.ResumeLayout(False)
        Me.AO_FrameConversion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AO_FrameNombre As System.Windows.Forms.GroupBox
    Friend WithEvents AO_Nombre As System.Windows.Forms.TextBox
    Friend WithEvents AO_FrameUnidad As System.Windows.Forms.GroupBox
    Friend WithEvents AO_Unidad As System.Windows.Forms.TextBox
    Friend WithEvents AO_FrameConversion As System.Windows.Forms.GroupBox
    Friend WithEvents AO_EqFE As System.Windows.Forms.TextBox
    Friend WithEvents AO_EqIE As System.Windows.Forms.TextBox
    Friend WithEvents AO_Label4 As System.Windows.Forms.Label
    Friend WithEvents AO_Label3 As System.Windows.Forms.Label
    Friend WithEvents AO_FE As System.Windows.Forms.TextBox
    Friend WithEvents AO_Label2 As System.Windows.Forms.Label
    Friend WithEvents AO_IE As System.Windows.Forms.TextBox
    Friend WithEvents AO_Label1 As System.Windows.Forms.Label
End Class
End Namespace
