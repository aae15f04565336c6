Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ResUsePieChart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResUsePieChart))
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.LabelDataUse = New System.Windows.Forms.Label()
        Me.Alarmas = New System.Windows.Forms.ComboBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.LabelDisclaimer = New System.Windows.Forms.Label()
        Me.LabelSetAlm = New System.Windows.Forms.Label()
        Me.LabelBL2 = New System.Windows.Forms.Label()
        Me.LabelBL1 = New System.Windows.Forms.Label()
        Me.DataChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PowerChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario.SuspendLayout()
        CType(Me.DataChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarraTituloVentana.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelContenedorFormulario
        '
        Me.PanelContenedorFormulario.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.PanelContenedorFormulario.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelDataUse)
        Me.PanelContenedorFormulario.Controls.Add(Me.Alarmas)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelDisclaimer)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelSetAlm)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelBL2)
        Me.PanelContenedorFormulario.Controls.Add(Me.LabelBL1)
        Me.PanelContenedorFormulario.Controls.Add(Me.DataChart)
        Me.PanelContenedorFormulario.Controls.Add(Me.PowerChart)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(687, 395)
        Me.PanelContenedorFormulario.TabIndex = 10
        '
        'LabelDataUse
        '
        Me.LabelDataUse.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDataUse.ForeColor = System.Drawing.Color.White
        Me.LabelDataUse.Location = New System.Drawing.Point(343, 328)
        Me.LabelDataUse.Name = "LabelDataUse"
        Me.LabelDataUse.Size = New System.Drawing.Size(331, 15)
        Me.LabelDataUse.TabIndex = 19
        Me.LabelDataUse.Text = "Consumo mensual de datos estimado:"
        '
        'Alarmas
        '
        Me.Alarmas.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Alarmas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Alarmas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Alarmas.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarmas.ForeColor = System.Drawing.Color.White
        Me.Alarmas.FormattingEnabled = True
        Me.Alarmas.Items.AddRange(New Object() {"0", "10", "20", "50", "100", "200", "500", "1000"})
        Me.Alarmas.Location = New System.Drawing.Point(242, 364)
        Me.Alarmas.Name = "Alarmas"
        Me.Alarmas.Size = New System.Drawing.Size(79, 23)
        Me.Alarmas.TabIndex = 18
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
        Me.OKButton.Location = New System.Drawing.Point(580, 346)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(94, 38)
        Me.OKButton.TabIndex = 17
        Me.OKButton.Text = "Aceptar"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'LabelDisclaimer
        '
        Me.LabelDisclaimer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDisclaimer.ForeColor = System.Drawing.Color.White
        Me.LabelDisclaimer.Location = New System.Drawing.Point(343, 358)
        Me.LabelDisclaimer.Name = "LabelDisclaimer"
        Me.LabelDisclaimer.Size = New System.Drawing.Size(231, 30)
        Me.LabelDisclaimer.TabIndex = 16
        Me.LabelDisclaimer.Text = "La precision de estas estimaciones es limitada, no se garantiza su resultado."
        '
        'LabelSetAlm
        '
        Me.LabelSetAlm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSetAlm.ForeColor = System.Drawing.Color.White
        Me.LabelSetAlm.Location = New System.Drawing.Point(3, 358)
        Me.LabelSetAlm.Name = "LabelSetAlm"
        Me.LabelSetAlm.Size = New System.Drawing.Size(233, 30)
        Me.LabelSetAlm.TabIndex = 15
        Me.LabelSetAlm.Text = "Para una estimacion mas completa añada el numero de alarmas por mes previsible:"
        '
        'LabelBL2
        '
        Me.LabelBL2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBL2.ForeColor = System.Drawing.Color.White
        Me.LabelBL2.Location = New System.Drawing.Point(3, 343)
        Me.LabelBL2.Name = "LabelBL2"
        Me.LabelBL2.Size = New System.Drawing.Size(334, 15)
        Me.LabelBL2.TabIndex = 14
        Me.LabelBL2.Text = "Autonomia estimada pack doble:"
        '
        'LabelBL1
        '
        Me.LabelBL1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBL1.ForeColor = System.Drawing.Color.White
        Me.LabelBL1.Location = New System.Drawing.Point(3, 328)
        Me.LabelBL1.Name = "LabelBL1"
        Me.LabelBL1.Size = New System.Drawing.Size(334, 15)
        Me.LabelBL1.TabIndex = 13
        Me.LabelBL1.Text = "Autonomia estimada pack simple:"
        '
        'DataChart
        '
        Me.DataChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DataChart.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.DataChart.BackSecondaryColor = System.Drawing.Color.Transparent
        ChartArea5.Name = "ChartArea1"
        Me.DataChart.ChartAreas.Add(ChartArea5)
        Legend5.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend5.ForeColor = System.Drawing.Color.White
        Legend5.IsTextAutoFit = False
        Legend5.Name = "Legend1"
        Me.DataChart.Legends.Add(Legend5)
        Me.DataChart.Location = New System.Drawing.Point(343, 25)
        Me.DataChart.Name = "DataChart"
        Series5.ChartArea = "ChartArea1"
        Series5.Legend = "Legend1"
        Series5.Name = "Series1"
        Me.DataChart.Series.Add(Series5)
        Me.DataChart.Size = New System.Drawing.Size(342, 300)
        Me.DataChart.TabIndex = 12
        Me.DataChart.Text = "DataChart"
        '
        'PowerChart
        '
        Me.PowerChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.PowerChart.BackImageTransparentColor = System.Drawing.Color.Transparent
        Me.PowerChart.BackSecondaryColor = System.Drawing.Color.Transparent
        ChartArea6.Name = "ChartArea1"
        Me.PowerChart.ChartAreas.Add(ChartArea6)
        Legend6.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend6.ForeColor = System.Drawing.Color.White
        Legend6.IsTextAutoFit = False
        Legend6.Name = "Legend1"
        Me.PowerChart.Legends.Add(Legend6)
        Me.PowerChart.Location = New System.Drawing.Point(0, 25)
        Me.PowerChart.Name = "PowerChart"
        Series6.ChartArea = "ChartArea1"
        Series6.Legend = "Legend1"
        Series6.Name = "Series1"
        Me.PowerChart.Series.Add(Series6)
        Me.PowerChart.Size = New System.Drawing.Size(342, 300)
        Me.PowerChart.TabIndex = 11
        Me.PowerChart.Text = "PowerChart"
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(685, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TituloVentana.AutoSize = True
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(259, 2)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(97, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Resource Use"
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
        Me.BtnCerrar.Location = New System.Drawing.Point(660, 1)
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(24, 24)
        Me.BtnCerrar.TabIndex = 28
        Me.BtnCerrar.UseVisualStyleBackColor = False
        '
        'ResUsePieChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(687, 395)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResUsePieChart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resource Usage"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        CType(Me.DataChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarraTituloVentana.ResumeLayout(False)
        Me.BarraTituloVentana.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelContenedorFormulario As System.Windows.Forms.Panel
    Friend WithEvents BarraTituloVentana As System.Windows.Forms.Panel
    Friend WithEvents TituloVentana As System.Windows.Forms.Label
    Friend WithEvents BtnCerrar As System.Windows.Forms.Button
    Friend WithEvents PowerChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DataChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LabelBL2 As System.Windows.Forms.Label
    Friend WithEvents LabelBL1 As System.Windows.Forms.Label
    Friend WithEvents LabelSetAlm As System.Windows.Forms.Label
    Friend WithEvents LabelDisclaimer As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents Alarmas As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDataUse As System.Windows.Forms.Label
End Class
End Namespace
