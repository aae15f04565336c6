Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfReview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfReview))
        Me.CommandClose = New System.Windows.Forms.Button()
        Me.TextWin = New System.Windows.Forms.RichTextBox()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.T1 = New System.Windows.Forms.Label()
        Me.ButtonContinue = New System.Windows.Forms.Button()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandClose
        '
        Me.CommandClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.CommandClose.BackgroundImage = CType(resources.GetObject("CommandClose.BackgroundImage"), System.Drawing.Image)
        Me.CommandClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CommandClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CommandClose.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CommandClose.FlatAppearance.BorderSize = 0
        Me.CommandClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CommandClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CommandClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CommandClose.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandClose.ForeColor = System.Drawing.Color.White
        Me.CommandClose.Location = New System.Drawing.Point(475, 493)
        Me.CommandClose.Name = "CommandClose"
        Me.CommandClose.Size = New System.Drawing.Size(94, 47)
        Me.CommandClose.TabIndex = 0
        Me.CommandClose.Text = "Cerrar"
        Me.CommandClose.UseVisualStyleBackColor = False
        '
        'TextWin
        '
        Me.TextWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextWin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWin.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextWin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWin.ForeColor = System.Drawing.Color.White
        Me.TextWin.Location = New System.Drawing.Point(-1, 25)
        Me.TextWin.Name = "TextWin"
        Me.TextWin.ReadOnly = True
        Me.TextWin.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.TextWin.Size = New System.Drawing.Size(868, 453)
        Me.TextWin.TabIndex = 2
        Me.TextWin.Text = ""
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BackgroundImage = CType(resources.GetObject("PanelContenedorFormulario.BackgroundImage"), System.Drawing.Image)
        Me.PanelContenedorFormulario.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.T1)
        Me.PanelContenedorFormulario.Controls.Add(Me.ButtonContinue)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.TextWin)
        Me.PanelContenedorFormulario.Controls.Add(Me.CommandClose)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(868, 557)
        Me.PanelContenedorFormulario.TabIndex = 11
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.Transparent
        Me.T1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.ForeColor = System.Drawing.Color.White
        Me.T1.Location = New System.Drawing.Point(11, 493)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(312, 54)
        Me.T1.TabIndex = 56
        Me.T1.Text = "Se encontraron estos problemas en su configuración, si continua las configuracione" &
    "s en conflicto no se escribirán en el dispositivo. ¿Desea continuar o cancelar?"
        '
        'ButtonContinue
        '
        Me.ButtonContinue.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonContinue.BackgroundImage = CType(resources.GetObject("ButtonContinue.BackgroundImage"), System.Drawing.Image)
        Me.ButtonContinue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonContinue.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonContinue.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonContinue.FlatAppearance.BorderSize = 0
        Me.ButtonContinue.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonContinue.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonContinue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonContinue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonContinue.ForeColor = System.Drawing.Color.White
        Me.ButtonContinue.Location = New System.Drawing.Point(375, 493)
        Me.ButtonContinue.Name = "ButtonContinue"
        Me.ButtonContinue.Size = New System.Drawing.Size(94, 47)
        Me.ButtonContinue.TabIndex = 11
        Me.ButtonContinue.Text = "Continuar"
        Me.ButtonContinue.UseVisualStyleBackColor = False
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(866, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(11, 2)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(827, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Revisión de la configuración"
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
        Me.BtnCerrar.Location = New System.Drawing.Point(841, 1)
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(24, 24)
        Me.BtnCerrar.TabIndex = 28
        Me.BtnCerrar.UseVisualStyleBackColor = False
        '
        'ConfReview
        '
        Me.AcceptButton = Me.CommandClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CommandClose
        Me.ClientSize = New System.Drawing.Size(868, 557)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ConfReview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alertas"
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CommandClose As Button
    Friend WithEvents TextWin As RichTextBox
    Friend WithEvents PanelContenedorFormulario As Panel
    Friend WithEvents BarraTituloVentana As Panel
    Friend WithEvents TituloVentana As Label
    Friend WithEvents BtnCerrar As Button
    Friend WithEvents ButtonContinue As Button
    Friend WithEvents T1 As Label
End Class
End Namespace
