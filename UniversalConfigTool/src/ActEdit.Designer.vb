Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActEdit))
        Me.LabelRef = New System.Windows.Forms.Label()
        Me.LabelDevice = New System.Windows.Forms.Label()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.DelButton = New System.Windows.Forms.Button()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.DeviceList = New System.Windows.Forms.ListBox()
        Me.HelpText = New System.Windows.Forms.Label()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.ShowAll = New UniversalConfigTool.CustomRadioButton()
        Me.ShowCommon = New UniversalConfigTool.CustomRadioButton()
        Me.BtnDesplazarAccionAbajo = New System.Windows.Forms.Button()
        Me.BtnDesplazarAccionArriba = New System.Windows.Forms.Button()
        Me.RefTree = New System.Windows.Forms.TreeView()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.BarraTituloVentana.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelRef
        '
        Me.LabelRef.AutoSize = True
        Me.LabelRef.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRef.ForeColor = System.Drawing.Color.White
        Me.LabelRef.Location = New System.Drawing.Point(18, 51)
        Me.LabelRef.Name = "LabelRef"
        Me.LabelRef.Size = New System.Drawing.Size(121, 15)
        Me.LabelRef.TabIndex = 0
        Me.LabelRef.Text = "Acciones disponibles:"
        '
        'LabelDevice
        '
        Me.LabelDevice.AutoSize = True
        Me.LabelDevice.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDevice.ForeColor = System.Drawing.Color.White
        Me.LabelDevice.Location = New System.Drawing.Point(465, 51)
        Me.LabelDevice.Name = "LabelDevice"
        Me.LabelDevice.Size = New System.Drawing.Size(130, 15)
        Me.LabelDevice.TabIndex = 1
        Me.LabelDevice.Text = "Acciones configuradas:"
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.AddButton.BackgroundImage = CType(resources.GetObject("AddButton.BackgroundImage"), System.Drawing.Image)
        Me.AddButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddButton.FlatAppearance.BorderSize = 0
        Me.AddButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AddButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.ForeColor = System.Drawing.Color.White
        Me.AddButton.Location = New System.Drawing.Point(365, 88)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(94, 38)
        Me.AddButton.TabIndex = 2
        Me.AddButton.Text = "Añadir --->"
        Me.AddButton.UseVisualStyleBackColor = False
        '
        'DelButton
        '
        Me.DelButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DelButton.BackgroundImage = CType(resources.GetObject("DelButton.BackgroundImage"), System.Drawing.Image)
        Me.DelButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelButton.FlatAppearance.BorderSize = 0
        Me.DelButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DelButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelButton.ForeColor = System.Drawing.Color.White
        Me.DelButton.Location = New System.Drawing.Point(365, 152)
        Me.DelButton.Name = "DelButton"
        Me.DelButton.Size = New System.Drawing.Size(94, 38)
        Me.DelButton.TabIndex = 3
        Me.DelButton.Text = "Eliminar"
        Me.DelButton.UseVisualStyleBackColor = False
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
        Me.OKButton.Location = New System.Drawing.Point(365, 254)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 38)
        Me.OKButton.TabIndex = 4
        Me.OKButton.Text = "Aceptar"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'CancelarButton
        '
        Me.CancelarButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.CancelarButton.BackgroundImage = CType(resources.GetObject("CancelarButton.BackgroundImage"), System.Drawing.Image)
        Me.CancelarButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelarButton.FlatAppearance.BorderSize = 0
        Me.CancelarButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CancelarButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.CancelarButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelarButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelarButton.ForeColor = System.Drawing.Color.White
        Me.CancelarButton.Location = New System.Drawing.Point(365, 319)
        Me.CancelarButton.Name = "CancelarButton"
        Me.CancelarButton.Size = New System.Drawing.Size(94, 38)
        Me.CancelarButton.TabIndex = 5
        Me.CancelarButton.Text = "Cancelar"
        Me.CancelarButton.UseVisualStyleBackColor = False
        '
        'DeviceList
        '
        Me.DeviceList.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DeviceList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DeviceList.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceList.ForeColor = System.Drawing.Color.White
        Me.DeviceList.FormattingEnabled = True
        Me.DeviceList.ItemHeight = 15
        Me.DeviceList.Location = New System.Drawing.Point(468, 69)
        Me.DeviceList.Name = "DeviceList"
        Me.DeviceList.Size = New System.Drawing.Size(260, 135)
        Me.DeviceList.TabIndex = 6
        '
        'HelpText
        '
        Me.HelpText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpText.ForeColor = System.Drawing.Color.White
        Me.HelpText.Location = New System.Drawing.Point(494, 245)
        Me.HelpText.Name = "HelpText"
        Me.HelpText.Size = New System.Drawing.Size(234, 121)
        Me.HelpText.TabIndex = 8
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.ShowAll)
        Me.PanelContenedorFormulario.Controls.Add(Me.ShowCommon)
        Me.PanelContenedorFormulario.Controls.Add(Me.BtnDesplazarAccionAbajo)
        Me.PanelContenedorFormulario.Controls.Add(Me.BtnDesplazarAccionArriba)
        Me.PanelContenedorFormulario.Controls.Add(Me.RefTree)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelRef)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelDevice)
        Me.PanelContenedorFormulario.Controls.Add(Me.HelpText)
        Me.PanelContenedorFormulario.Controls.Add(Me.AddButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.DelButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.DeviceList)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(770, 395)
        Me.PanelContenedorFormulario.TabIndex = 10
        '
        'ShowAll
        '
        Me.ShowAll.AutoSize = True
        Me.ShowAll.BackColor = System.Drawing.Color.Transparent
        Me.ShowAll.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowAll.FillImage = Nothing
        Me.ShowAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowAll.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowAll.ForeColor = System.Drawing.Color.White
        Me.ShowAll.Location = New System.Drawing.Point(231, 50)
        Me.ShowAll.Name = "ShowAll"
        Me.ShowAll.Size = New System.Drawing.Size(54, 19)
        Me.ShowAll.TabIndex = 110
        Me.ShowAll.Text = "Todas"
        Me.ShowAll.UseVisualStyleBackColor = False
        '
        'ShowCommon
        '
        Me.ShowCommon.AutoSize = True
        Me.ShowCommon.BackColor = System.Drawing.Color.Transparent
        Me.ShowCommon.Checked = True
        Me.ShowCommon.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowCommon.FillImage = Nothing
        Me.ShowCommon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowCommon.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowCommon.ForeColor = System.Drawing.Color.White
        Me.ShowCommon.Location = New System.Drawing.Point(145, 50)
        Me.ShowCommon.Name = "ShowCommon"
        Me.ShowCommon.Size = New System.Drawing.Size(75, 19)
        Me.ShowCommon.TabIndex = 109
        Me.ShowCommon.TabStop = True
        Me.ShowCommon.Text = "Comunes"
        Me.ShowCommon.UseVisualStyleBackColor = False
        '
        'BtnDesplazarAccionAbajo
        '
        Me.BtnDesplazarAccionAbajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnDesplazarAccionAbajo.BackgroundImage = CType(resources.GetObject("BtnDesplazarAccionAbajo.BackgroundImage"), System.Drawing.Image)
        Me.BtnDesplazarAccionAbajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDesplazarAccionAbajo.FlatAppearance.BorderSize = 0
        Me.BtnDesplazarAccionAbajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionAbajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionAbajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDesplazarAccionAbajo.ForeColor = System.Drawing.Color.White
        Me.BtnDesplazarAccionAbajo.Location = New System.Drawing.Point(734, 93)
        Me.BtnDesplazarAccionAbajo.Name = "BtnDesplazarAccionAbajo"
        Me.BtnDesplazarAccionAbajo.Size = New System.Drawing.Size(22, 22)
        Me.BtnDesplazarAccionAbajo.TabIndex = 13
        Me.BtnDesplazarAccionAbajo.Text = "↓"
        Me.BtnDesplazarAccionAbajo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDesplazarAccionAbajo.UseVisualStyleBackColor = False
        '
        'BtnDesplazarAccionArriba
        '
        Me.BtnDesplazarAccionArriba.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnDesplazarAccionArriba.BackgroundImage = CType(resources.GetObject("BtnDesplazarAccionArriba.BackgroundImage"), System.Drawing.Image)
        Me.BtnDesplazarAccionArriba.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDesplazarAccionArriba.FlatAppearance.BorderSize = 0
        Me.BtnDesplazarAccionArriba.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionArriba.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAccionArriba.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDesplazarAccionArriba.ForeColor = System.Drawing.Color.White
        Me.BtnDesplazarAccionArriba.Location = New System.Drawing.Point(734, 69)
        Me.BtnDesplazarAccionArriba.Name = "BtnDesplazarAccionArriba"
        Me.BtnDesplazarAccionArriba.Size = New System.Drawing.Size(22, 22)
        Me.BtnDesplazarAccionArriba.TabIndex = 12
        Me.BtnDesplazarAccionArriba.Text = "↑"
        Me.BtnDesplazarAccionArriba.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDesplazarAccionArriba.UseVisualStyleBackColor = False
        '
        'RefTree
        '
        Me.RefTree.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RefTree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RefTree.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefTree.ForeColor = System.Drawing.Color.White
        Me.RefTree.LineColor = System.Drawing.Color.White
        Me.RefTree.Location = New System.Drawing.Point(15, 69)
        Me.RefTree.Name = "RefTree"
        Me.RefTree.Size = New System.Drawing.Size(340, 297)
        Me.RefTree.TabIndex = 11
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(768, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(259, 2)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(156, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Editar acciones"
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
        Me.BtnCerrar.ForeColor = System.Drawing.Color.White
        Me.BtnCerrar.Image = CType(resources.GetObject("BtnCerrar.Image"), System.Drawing.Image)
        Me.BtnCerrar.Location = New System.Drawing.Point(742, 1)
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(24, 24)
        Me.BtnCerrar.TabIndex = 28
        Me.BtnCerrar.UseVisualStyleBackColor = False
        '
        'ActEdit
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(770, 395)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar acciones"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.PanelContenedorFormulario.PerformLayout()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelRef As System.Windows.Forms.Label
    Friend WithEvents LabelDevice As System.Windows.Forms.Label
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DelButton As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelarButton As System.Windows.Forms.Button
    Friend WithEvents DeviceList As System.Windows.Forms.ListBox
    Friend WithEvents HelpText As System.Windows.Forms.Label
    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents RefTree As TreeView
    Friend WithEvents BtnDesplazarAccionAbajo As Button
    Friend WithEvents BtnDesplazarAccionArriba As Button
    Friend WithEvents ShowAll As CustomRadioButton
    Friend WithEvents ShowCommon As CustomRadioButton
End Class
End Namespace
