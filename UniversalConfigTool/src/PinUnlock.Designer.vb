Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PinUnlock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PinUnlock))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.TextPin = New System.Windows.Forms.TextBox()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.LabelRuta = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.PanelContenedorFormulario.SuspendLayout()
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
        Me.OKButton.Location = New System.Drawing.Point(252, 64)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 29)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "Aceptar"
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
        Me.CancelarButton.Location = New System.Drawing.Point(252, 99)
        Me.CancelarButton.Name = "CancelarButton"
        Me.CancelarButton.Size = New System.Drawing.Size(94, 29)
        Me.CancelarButton.TabIndex = 1
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.UseVisualStyleBackColor = False
        '
        'TextPin
        '
        Me.TextPin.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextPin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPin.ForeColor = System.Drawing.Color.White
        Me.TextPin.Location = New System.Drawing.Point(135, 70)
        Me.TextPin.MaxLength = 4
        Me.TextPin.Name = "TextPin"
        Me.TextPin.Size = New System.Drawing.Size(84, 23)
        Me.TextPin.TabIndex = 2
        Me.TextPin.Text = "1234"
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelInfo)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelRuta)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextPin)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(372, 140)
        Me.PanelContenedorFormulario.TabIndex = 12
        '
        'LabelRuta
        '
        Me.LabelRuta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRuta.ForeColor = System.Drawing.Color.White
        Me.LabelRuta.Location = New System.Drawing.Point(62, 72)
        Me.LabelRuta.Name = "LabelRuta"
        Me.LabelRuta.Size = New System.Drawing.Size(72, 15)
        Me.LabelRuta.TabIndex = 11
        Me.LabelRuta.Text = "PIN:"
        Me.LabelRuta.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(370, 25)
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
        Me.TituloVentana.Text = "Nueva contraseña"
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
        Me.Timer1.Enabled = True
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'LabelInfo
        '
        Me.LabelInfo.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(12, 35)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(348, 14)
        Me.LabelInfo.TabIndex = 111
        Me.LabelInfo.Text = "El desbloqueo de la tarjeta SIM puede tardar hasta dos minutos."
        '
        'PinUnlock
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CancelarButton
        Me.ClientSize = New System.Drawing.Size(372, 140)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PinUnlock"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dialog Caption"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.PanelContenedorFormulario.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents TextPin As System.Windows.Forms.TextBox
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelRuta As Label
    Friend WithEvents LabelInfo As Label
End Class
End Namespace
