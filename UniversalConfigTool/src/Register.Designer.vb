Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Register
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Register))
        Me.OKButton = New System.Windows.Forms.Button
        Me.CancelarButton = New System.Windows.Forms.Button
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel
        Me.LabelInfo = New System.Windows.Forms.Label
        Me.GroupBoxPass = New System.Windows.Forms.GroupBox
        Me.LabelUID = New System.Windows.Forms.Label
        Me.UID = New System.Windows.Forms.TextBox
        Me.LabelPass = New System.Windows.Forms.Label
        Me.LabelUsuario = New System.Windows.Forms.Label
        Me.Usuario = New System.Windows.Forms.TextBox
        Me.Pass = New System.Windows.Forms.TextBox
        Me.Int_UserPass = New CustomRadioButton
        Me.Int_UID = New CustomRadioButton
        Me.BarraTituloVentana = New System.Windows.Forms.Panel
        Me.TituloVentana = New System.Windows.Forms.Label
        Me.BtnCerrar = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.GroupBoxPass.SuspendLayout()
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
        Me.OKButton.Location = New System.Drawing.Point(73, 238)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 29)
        Me.OKButton.TabIndex = 6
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
        Me.CancelarButton.Location = New System.Drawing.Point(203, 238)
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
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelInfo)
        Me.PanelContenedorFormulario.Controls.Add(Me.GroupBoxPass)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(372, 280)
        Me.PanelContenedorFormulario.TabIndex = 13
        '
        'LabelInfo
        '
        Me.LabelInfo.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(11, 139)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(348, 96)
        Me.LabelInfo.TabIndex = 15
        Me.LabelInfo.Text = "Atencion: No repita el alta para un equipo que ya existe en Zenrilin. Si lo hace, dup" & _
            "licara la estacion en la cuenta de usuario."
        '
        'GroupBoxPass
        '
        Me.GroupBoxPass.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxPass.BackgroundImage = CType(resources.GetObject("GroupBoxPass.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxPass.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxPass.Controls.Add(Me.LabelUID)
        Me.GroupBoxPass.Controls.Add(Me.UID)
        Me.GroupBoxPass.Controls.Add(Me.LabelPass)
        Me.GroupBoxPass.Controls.Add(Me.LabelUsuario)
        Me.GroupBoxPass.Controls.Add(Me.Usuario)
        Me.GroupBoxPass.Controls.Add(Me.Pass)
        Me.GroupBoxPass.Controls.Add(Me.Int_UserPass)
        Me.GroupBoxPass.Controls.Add(Me.Int_UID)
        Me.GroupBoxPass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxPass.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPass.ForeColor = System.Drawing.Color.White
        Me.GroupBoxPass.Location = New System.Drawing.Point(11, 31)
        Me.GroupBoxPass.Name = "GroupBoxPass"
        Me.GroupBoxPass.Size = New System.Drawing.Size(348, 105)
        Me.GroupBoxPass.TabIndex = 13
        Me.GroupBoxPass.TabStop = False
        Me.GroupBoxPass.Text = "Credenciales que desea usar"
        '
        'LabelUID
        '
        Me.LabelUID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUID.ForeColor = System.Drawing.Color.White
        Me.LabelUID.Location = New System.Drawing.Point(159, 74)
        Me.LabelUID.Name = "LabelUID"
        Me.LabelUID.Size = New System.Drawing.Size(74, 15)
        Me.LabelUID.TabIndex = 16
        Me.LabelUID.Text = "User ID:"
        Me.LabelUID.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'UID
        '
        Me.UID.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.UID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UID.ForeColor = System.Drawing.Color.White
        Me.UID.Location = New System.Drawing.Point(234, 70)
        Me.UID.MaxLength = 9
        Me.UID.Name = "UID"
        Me.UID.Size = New System.Drawing.Size(101, 23)
        Me.UID.TabIndex = 5
        '
        'LabelPass
        '
        Me.LabelPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPass.ForeColor = System.Drawing.Color.White
        Me.LabelPass.Location = New System.Drawing.Point(159, 45)
        Me.LabelPass.Name = "LabelPass"
        Me.LabelPass.Size = New System.Drawing.Size(74, 15)
        Me.LabelPass.TabIndex = 15
        Me.LabelPass.Text = "Contraseña:"
        Me.LabelPass.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelUsuario
        '
        Me.LabelUsuario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUsuario.ForeColor = System.Drawing.Color.White
        Me.LabelUsuario.Location = New System.Drawing.Point(156, 23)
        Me.LabelUsuario.Name = "LabelUsuario"
        Me.LabelUsuario.Size = New System.Drawing.Size(77, 15)
        Me.LabelUsuario.TabIndex = 14
        Me.LabelUsuario.Text = "Usuario:"
        Me.LabelUsuario.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Usuario
        '
        Me.Usuario.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Usuario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Usuario.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Usuario.ForeColor = System.Drawing.Color.White
        Me.Usuario.Location = New System.Drawing.Point(234, 19)
        Me.Usuario.MaxLength = 48
        Me.Usuario.Name = "Usuario"
        Me.Usuario.Size = New System.Drawing.Size(101, 23)
        Me.Usuario.TabIndex = 3
        '
        'Pass
        '
        Me.Pass.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pass.ForeColor = System.Drawing.Color.White
        Me.Pass.Location = New System.Drawing.Point(234, 41)
        Me.Pass.MaxLength = 32
        Me.Pass.Name = "Pass"
        Me.Pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Pass.Size = New System.Drawing.Size(101, 23)
        Me.Pass.TabIndex = 4
        '
        'Int_UserPass
        '
        Me.Int_UserPass.AutoSize = True
        Me.Int_UserPass.BackColor = System.Drawing.Color.Transparent
        Me.Int_UserPass.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_UserPass.FillImage = Nothing
        Me.Int_UserPass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_UserPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_UserPass.ForeColor = System.Drawing.Color.White
        Me.Int_UserPass.Location = New System.Drawing.Point(10, 22)
        Me.Int_UserPass.Name = "Int_UserPass"
        Me.Int_UserPass.Size = New System.Drawing.Size(82, 19)
        Me.Int_UserPass.TabIndex = 1
        Me.Int_UserPass.Text = "Zenrilin Login"
        Me.Int_UserPass.UseVisualStyleBackColor = True
        '
        'Int_UID
        '
        Me.Int_UID.AutoSize = True
        Me.Int_UID.BackColor = System.Drawing.Color.Transparent
        Me.Int_UID.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_UID.FillImage = Nothing
        Me.Int_UID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_UID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_UID.ForeColor = System.Drawing.Color.White
        Me.Int_UID.Location = New System.Drawing.Point(10, 73)
        Me.Int_UID.Name = "Int_UID"
        Me.Int_UID.Size = New System.Drawing.Size(61, 19)
        Me.Int_UID.TabIndex = 2
        Me.Int_UID.Text = "User ID"
        Me.Int_UID.UseVisualStyleBackColor = True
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
        Me.TituloVentana.Text = "Alta en ZenrilinWeb"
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
        'Register
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CancelarButton
        Me.ClientSize = New System.Drawing.Size(372, 280)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Register"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduzca el nuevo valor"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.GroupBoxPass.ResumeLayout(False)
        Me.GroupBoxPass.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Int_UID As UniversalConfigTool.CustomRadioButton
    Friend WithEvents Int_UserPass As UniversalConfigTool.CustomRadioButton
    Friend WithEvents GroupBoxPass As System.Windows.Forms.GroupBox
    Friend WithEvents Pass As System.Windows.Forms.TextBox
    Friend WithEvents Usuario As System.Windows.Forms.TextBox
    Friend WithEvents LabelPass As System.Windows.Forms.Label
    Friend WithEvents LabelUsuario As System.Windows.Forms.Label
    Friend WithEvents LabelUID As System.Windows.Forms.Label
    Friend WithEvents UID As System.Windows.Forms.TextBox
    Friend WithEvents LabelInfo As System.Windows.Forms.Label

End Class
End Namespace
