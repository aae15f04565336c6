Imports System.ComponentModel

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GsmNetSet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GsmNetSet))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelarButton = New System.Windows.Forms.Button()
        Me.PanelContenedorFormulario = New System.Windows.Forms.Panel()
        Me.GroupBoxGsmSet = New System.Windows.Forms.GroupBox()
        Me.CheckM1 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckNB = New UniversalConfigTool.CustomCheckBox()
        Me.Check4G = New UniversalConfigTool.CustomCheckBox()
        Me.Check3G = New UniversalConfigTool.CustomCheckBox()
        Me.Check2G = New UniversalConfigTool.CustomCheckBox()
        Me.FrameNB = New System.Windows.Forms.GroupBox()
        Me.RatDown = New System.Windows.Forms.Button()
        Me.RatUp = New System.Windows.Forms.Button()
        Me.RATList = New System.Windows.Forms.ListBox()
        Me.LabelPrio = New System.Windows.Forms.Label()
        Me.GroupBoxBands = New System.Windows.Forms.GroupBox()
        Me.ShowCATM1 = New UniversalConfigTool.CustomRadioButton()
        Me.ShowNBIOT = New UniversalConfigTool.CustomRadioButton()
        Me.CheckB28 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB27 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB26 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB25 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB24 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB23 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB22 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB21 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB20 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB19 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB18 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB17 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB16 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB15 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB14 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB13 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB12 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB11 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB10 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB9 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB8 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB7 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB6 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB5 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB4 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB3 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB2 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckB1 = New UniversalConfigTool.CustomCheckBox()
        Me.ComboRegion = New System.Windows.Forms.ComboBox()
        Me.LabelReg = New System.Windows.Forms.Label()
        Me.BarraTituloVentana = New System.Windows.Forms.Panel()
        Me.TituloVentana = New System.Windows.Forms.Label()
        Me.BtnCerrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelContenedorFormulario.SuspendLayout()
        Me.GroupBoxGsmSet.SuspendLayout()
        Me.FrameNB.SuspendLayout()
        Me.GroupBoxBands.SuspendLayout()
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
        Me.OKButton.Location = New System.Drawing.Point(111, 288)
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
        Me.CancelarButton.Location = New System.Drawing.Point(241, 288)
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
        Me.PanelContenedorFormulario.Controls.Add(Me.GroupBoxGsmSet)
        Me.PanelContenedorFormulario.Controls.Add(Me.BarraTituloVentana)
        Me.PanelContenedorFormulario.Controls.Add(Me.OKButton)
        Me.PanelContenedorFormulario.Controls.Add(Me.CancelarButton)
        Me.PanelContenedorFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelContenedorFormulario.Location = New System.Drawing.Point(0, 0)
        Me.PanelContenedorFormulario.Name = "PanelContenedorFormulario"
        Me.PanelContenedorFormulario.Size = New System.Drawing.Size(445, 330)
        Me.PanelContenedorFormulario.TabIndex = 13
        '
        'GroupBoxGsmSet
        '
        Me.GroupBoxGsmSet.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGsmSet.BackgroundImage = CType(resources.GetObject("GroupBoxGsmSet.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxGsmSet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxGsmSet.Controls.Add(Me.CheckM1)
        Me.GroupBoxGsmSet.Controls.Add(Me.CheckNB)
        Me.GroupBoxGsmSet.Controls.Add(Me.Check4G)
        Me.GroupBoxGsmSet.Controls.Add(Me.Check3G)
        Me.GroupBoxGsmSet.Controls.Add(Me.Check2G)
        Me.GroupBoxGsmSet.Controls.Add(Me.FrameNB)
        Me.GroupBoxGsmSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxGsmSet.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGsmSet.ForeColor = System.Drawing.Color.White
        Me.GroupBoxGsmSet.Location = New System.Drawing.Point(11, 31)
        Me.GroupBoxGsmSet.Name = "GroupBoxGsmSet"
        Me.GroupBoxGsmSet.Size = New System.Drawing.Size(421, 247)
        Me.GroupBoxGsmSet.TabIndex = 17
        Me.GroupBoxGsmSet.TabStop = False
        Me.GroupBoxGsmSet.Text = "Configuración módem GSM"
        '
        'CheckM1
        '
        Me.CheckM1.AutoSize = True
        Me.CheckM1.BackColor = System.Drawing.Color.Transparent
        Me.CheckM1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM1.FillImage = Nothing
        Me.CheckM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM1.Location = New System.Drawing.Point(295, 19)
        Me.CheckM1.Name = "CheckM1"
        Me.CheckM1.Size = New System.Drawing.Size(61, 19)
        Me.CheckM1.TabIndex = 16
        Me.CheckM1.Text = "Cat.M1"
        Me.CheckM1.UseVisualStyleBackColor = True
        '
        'CheckNB
        '
        Me.CheckNB.AutoSize = True
        Me.CheckNB.BackColor = System.Drawing.Color.Transparent
        Me.CheckNB.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckNB.FillImage = Nothing
        Me.CheckNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckNB.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckNB.Location = New System.Drawing.Point(229, 19)
        Me.CheckNB.Name = "CheckNB"
        Me.CheckNB.Size = New System.Drawing.Size(60, 19)
        Me.CheckNB.TabIndex = 15
        Me.CheckNB.Text = "NB-IoT"
        Me.CheckNB.UseVisualStyleBackColor = True
        '
        'Check4G
        '
        Me.Check4G.AutoSize = True
        Me.Check4G.BackColor = System.Drawing.Color.Transparent
        Me.Check4G.Enabled = False
        Me.Check4G.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Check4G.FillImage = Nothing
        Me.Check4G.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check4G.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check4G.Location = New System.Drawing.Point(181, 19)
        Me.Check4G.Name = "Check4G"
        Me.Check4G.Size = New System.Drawing.Size(37, 19)
        Me.Check4G.TabIndex = 14
        Me.Check4G.Text = "4G"
        Me.Check4G.UseVisualStyleBackColor = True
        '
        'Check3G
        '
        Me.Check3G.AutoSize = True
        Me.Check3G.BackColor = System.Drawing.Color.Transparent
        Me.Check3G.Enabled = False
        Me.Check3G.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Check3G.FillImage = Nothing
        Me.Check3G.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check3G.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check3G.Location = New System.Drawing.Point(131, 19)
        Me.Check3G.Name = "Check3G"
        Me.Check3G.Size = New System.Drawing.Size(37, 19)
        Me.Check3G.TabIndex = 13
        Me.Check3G.Text = "3G"
        Me.Check3G.UseVisualStyleBackColor = True
        '
        'Check2G
        '
        Me.Check2G.AutoSize = True
        Me.Check2G.BackColor = System.Drawing.Color.Transparent
        Me.Check2G.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Check2G.FillImage = Nothing
        Me.Check2G.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check2G.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check2G.Location = New System.Drawing.Point(81, 19)
        Me.Check2G.Name = "Check2G"
        Me.Check2G.Size = New System.Drawing.Size(37, 19)
        Me.Check2G.TabIndex = 12
        Me.Check2G.Text = "2G"
        Me.Check2G.UseVisualStyleBackColor = True
        '
        'FrameNB
        '
        Me.FrameNB.BackColor = System.Drawing.Color.Transparent
        Me.FrameNB.Controls.Add(Me.RatDown)
        Me.FrameNB.Controls.Add(Me.RatUp)
        Me.FrameNB.Controls.Add(Me.RATList)
        Me.FrameNB.Controls.Add(Me.LabelPrio)
        Me.FrameNB.Controls.Add(Me.GroupBoxBands)
        Me.FrameNB.Controls.Add(Me.ComboRegion)
        Me.FrameNB.Controls.Add(Me.LabelReg)
        Me.FrameNB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNB.ForeColor = System.Drawing.Color.White
        Me.FrameNB.Location = New System.Drawing.Point(9, 44)
        Me.FrameNB.Name = "FrameNB"
        Me.FrameNB.Size = New System.Drawing.Size(403, 192)
        Me.FrameNB.TabIndex = 10
        Me.FrameNB.TabStop = False
        Me.FrameNB.Text = "Configuración NB-IoT/Cat.M1"
        '
        'RatDown
        '
        Me.RatDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.RatDown.BackgroundImage = CType(resources.GetObject("RatDown.BackgroundImage"), System.Drawing.Image)
        Me.RatDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RatDown.FlatAppearance.BorderSize = 0
        Me.RatDown.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.RatDown.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.RatDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RatDown.ForeColor = System.Drawing.Color.White
        Me.RatDown.Location = New System.Drawing.Point(342, 39)
        Me.RatDown.Name = "RatDown"
        Me.RatDown.Size = New System.Drawing.Size(22, 22)
        Me.RatDown.TabIndex = 16
        Me.RatDown.Text = "↓"
        Me.RatDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RatDown.UseVisualStyleBackColor = False
        '
        'RatUp
        '
        Me.RatUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.RatUp.BackgroundImage = CType(resources.GetObject("RatUp.BackgroundImage"), System.Drawing.Image)
        Me.RatUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RatUp.FlatAppearance.BorderSize = 0
        Me.RatUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.RatUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.RatUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RatUp.ForeColor = System.Drawing.Color.White
        Me.RatUp.Location = New System.Drawing.Point(342, 16)
        Me.RatUp.Name = "RatUp"
        Me.RatUp.Size = New System.Drawing.Size(22, 22)
        Me.RatUp.TabIndex = 15
        Me.RatUp.Text = "↑"
        Me.RatUp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RatUp.UseVisualStyleBackColor = False
        '
        'RATList
        '
        Me.RATList.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.RATList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RATList.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RATList.ForeColor = System.Drawing.Color.White
        Me.RATList.FormattingEnabled = True
        Me.RATList.ItemHeight = 15
        Me.RATList.Items.AddRange(New Object() {"2G", "NB-IoT", "Cat.M1"})
        Me.RATList.Location = New System.Drawing.Point(297, 16)
        Me.RATList.Name = "RATList"
        Me.RATList.Size = New System.Drawing.Size(44, 45)
        Me.RATList.TabIndex = 14
        '
        'LabelPrio
        '
        Me.LabelPrio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrio.Location = New System.Drawing.Point(225, 26)
        Me.LabelPrio.Name = "LabelPrio"
        Me.LabelPrio.Size = New System.Drawing.Size(66, 20)
        Me.LabelPrio.TabIndex = 13
        Me.LabelPrio.Text = "Prioridad:"
        Me.LabelPrio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxBands
        '
        Me.GroupBoxBands.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxBands.Controls.Add(Me.ShowCATM1)
        Me.GroupBoxBands.Controls.Add(Me.ShowNBIOT)
        Me.GroupBoxBands.Controls.Add(Me.CheckB28)
        Me.GroupBoxBands.Controls.Add(Me.CheckB27)
        Me.GroupBoxBands.Controls.Add(Me.CheckB26)
        Me.GroupBoxBands.Controls.Add(Me.CheckB25)
        Me.GroupBoxBands.Controls.Add(Me.CheckB24)
        Me.GroupBoxBands.Controls.Add(Me.CheckB23)
        Me.GroupBoxBands.Controls.Add(Me.CheckB22)
        Me.GroupBoxBands.Controls.Add(Me.CheckB21)
        Me.GroupBoxBands.Controls.Add(Me.CheckB20)
        Me.GroupBoxBands.Controls.Add(Me.CheckB19)
        Me.GroupBoxBands.Controls.Add(Me.CheckB18)
        Me.GroupBoxBands.Controls.Add(Me.CheckB17)
        Me.GroupBoxBands.Controls.Add(Me.CheckB16)
        Me.GroupBoxBands.Controls.Add(Me.CheckB15)
        Me.GroupBoxBands.Controls.Add(Me.CheckB14)
        Me.GroupBoxBands.Controls.Add(Me.CheckB13)
        Me.GroupBoxBands.Controls.Add(Me.CheckB12)
        Me.GroupBoxBands.Controls.Add(Me.CheckB11)
        Me.GroupBoxBands.Controls.Add(Me.CheckB10)
        Me.GroupBoxBands.Controls.Add(Me.CheckB9)
        Me.GroupBoxBands.Controls.Add(Me.CheckB8)
        Me.GroupBoxBands.Controls.Add(Me.CheckB7)
        Me.GroupBoxBands.Controls.Add(Me.CheckB6)
        Me.GroupBoxBands.Controls.Add(Me.CheckB5)
        Me.GroupBoxBands.Controls.Add(Me.CheckB4)
        Me.GroupBoxBands.Controls.Add(Me.CheckB3)
        Me.GroupBoxBands.Controls.Add(Me.CheckB2)
        Me.GroupBoxBands.Controls.Add(Me.CheckB1)
        Me.GroupBoxBands.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxBands.ForeColor = System.Drawing.Color.White
        Me.GroupBoxBands.Location = New System.Drawing.Point(6, 61)
        Me.GroupBoxBands.Name = "GroupBoxBands"
        Me.GroupBoxBands.Size = New System.Drawing.Size(391, 120)
        Me.GroupBoxBands.TabIndex = 11
        Me.GroupBoxBands.TabStop = False
        Me.GroupBoxBands.Text = "Bandas"
        '
        'ShowCATM1
        '
        Me.ShowCATM1.AutoSize = True
        Me.ShowCATM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowCATM1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowCATM1.FillImage = Nothing
        Me.ShowCATM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowCATM1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowCATM1.Location = New System.Drawing.Point(125, -1)
        Me.ShowCATM1.Name = "ShowCATM1"
        Me.ShowCATM1.Size = New System.Drawing.Size(62, 19)
        Me.ShowCATM1.TabIndex = 111
        Me.ShowCATM1.Text = "Cat.M1"
        Me.ShowCATM1.UseVisualStyleBackColor = False
        '
        'ShowNBIOT
        '
        Me.ShowNBIOT.AutoSize = True
        Me.ShowNBIOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ShowNBIOT.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowNBIOT.FillImage = Nothing
        Me.ShowNBIOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowNBIOT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowNBIOT.Location = New System.Drawing.Point(56, -1)
        Me.ShowNBIOT.Name = "ShowNBIOT"
        Me.ShowNBIOT.Size = New System.Drawing.Size(61, 19)
        Me.ShowNBIOT.TabIndex = 110
        Me.ShowNBIOT.Text = "NB-IoT"
        Me.ShowNBIOT.UseVisualStyleBackColor = False
        '
        'CheckB28
        '
        Me.CheckB28.AutoSize = True
        Me.CheckB28.BackColor = System.Drawing.Color.Transparent
        Me.CheckB28.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB28.FillImage = Nothing
        Me.CheckB28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB28.Location = New System.Drawing.Point(313, 93)
        Me.CheckB28.Name = "CheckB28"
        Me.CheckB28.Size = New System.Drawing.Size(42, 19)
        Me.CheckB28.TabIndex = 28
        Me.CheckB28.Text = "B28"
        Me.CheckB28.UseVisualStyleBackColor = True
        '
        'CheckB27
        '
        Me.CheckB27.AutoSize = True
        Me.CheckB27.BackColor = System.Drawing.Color.Transparent
        Me.CheckB27.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB27.FillImage = Nothing
        Me.CheckB27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB27.Location = New System.Drawing.Point(267, 93)
        Me.CheckB27.Name = "CheckB27"
        Me.CheckB27.Size = New System.Drawing.Size(42, 19)
        Me.CheckB27.TabIndex = 27
        Me.CheckB27.Text = "B27"
        Me.CheckB27.UseVisualStyleBackColor = True
        '
        'CheckB26
        '
        Me.CheckB26.AutoSize = True
        Me.CheckB26.BackColor = System.Drawing.Color.Transparent
        Me.CheckB26.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB26.FillImage = Nothing
        Me.CheckB26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB26.Location = New System.Drawing.Point(221, 93)
        Me.CheckB26.Name = "CheckB26"
        Me.CheckB26.Size = New System.Drawing.Size(42, 19)
        Me.CheckB26.TabIndex = 26
        Me.CheckB26.Text = "B26"
        Me.CheckB26.UseVisualStyleBackColor = True
        '
        'CheckB25
        '
        Me.CheckB25.AutoSize = True
        Me.CheckB25.BackColor = System.Drawing.Color.Transparent
        Me.CheckB25.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB25.FillImage = Nothing
        Me.CheckB25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB25.Location = New System.Drawing.Point(175, 93)
        Me.CheckB25.Name = "CheckB25"
        Me.CheckB25.Size = New System.Drawing.Size(42, 19)
        Me.CheckB25.TabIndex = 25
        Me.CheckB25.Text = "B25"
        Me.CheckB25.UseVisualStyleBackColor = True
        '
        'CheckB24
        '
        Me.CheckB24.AutoSize = True
        Me.CheckB24.BackColor = System.Drawing.Color.Transparent
        Me.CheckB24.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB24.FillImage = Nothing
        Me.CheckB24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB24.Location = New System.Drawing.Point(129, 93)
        Me.CheckB24.Name = "CheckB24"
        Me.CheckB24.Size = New System.Drawing.Size(42, 19)
        Me.CheckB24.TabIndex = 24
        Me.CheckB24.Text = "B24"
        Me.CheckB24.UseVisualStyleBackColor = True
        '
        'CheckB23
        '
        Me.CheckB23.AutoSize = True
        Me.CheckB23.BackColor = System.Drawing.Color.Transparent
        Me.CheckB23.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB23.FillImage = Nothing
        Me.CheckB23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB23.Location = New System.Drawing.Point(83, 93)
        Me.CheckB23.Name = "CheckB23"
        Me.CheckB23.Size = New System.Drawing.Size(42, 19)
        Me.CheckB23.TabIndex = 23
        Me.CheckB23.Text = "B23"
        Me.CheckB23.UseVisualStyleBackColor = True
        '
        'CheckB22
        '
        Me.CheckB22.AutoSize = True
        Me.CheckB22.BackColor = System.Drawing.Color.Transparent
        Me.CheckB22.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB22.FillImage = Nothing
        Me.CheckB22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB22.Location = New System.Drawing.Point(37, 93)
        Me.CheckB22.Name = "CheckB22"
        Me.CheckB22.Size = New System.Drawing.Size(42, 19)
        Me.CheckB22.TabIndex = 22
        Me.CheckB22.Text = "B22"
        Me.CheckB22.UseVisualStyleBackColor = True
        '
        'CheckB21
        '
        Me.CheckB21.AutoSize = True
        Me.CheckB21.BackColor = System.Drawing.Color.Transparent
        Me.CheckB21.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB21.FillImage = Nothing
        Me.CheckB21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB21.Location = New System.Drawing.Point(313, 70)
        Me.CheckB21.Name = "CheckB21"
        Me.CheckB21.Size = New System.Drawing.Size(42, 19)
        Me.CheckB21.TabIndex = 21
        Me.CheckB21.Text = "B21"
        Me.CheckB21.UseVisualStyleBackColor = True
        '
        'CheckB20
        '
        Me.CheckB20.AutoSize = True
        Me.CheckB20.BackColor = System.Drawing.Color.Transparent
        Me.CheckB20.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB20.FillImage = Nothing
        Me.CheckB20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB20.Location = New System.Drawing.Point(267, 70)
        Me.CheckB20.Name = "CheckB20"
        Me.CheckB20.Size = New System.Drawing.Size(42, 19)
        Me.CheckB20.TabIndex = 20
        Me.CheckB20.Text = "B20"
        Me.CheckB20.UseVisualStyleBackColor = True
        '
        'CheckB19
        '
        Me.CheckB19.AutoSize = True
        Me.CheckB19.BackColor = System.Drawing.Color.Transparent
        Me.CheckB19.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB19.FillImage = Nothing
        Me.CheckB19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB19.Location = New System.Drawing.Point(221, 70)
        Me.CheckB19.Name = "CheckB19"
        Me.CheckB19.Size = New System.Drawing.Size(42, 19)
        Me.CheckB19.TabIndex = 19
        Me.CheckB19.Text = "B19"
        Me.CheckB19.UseVisualStyleBackColor = True
        '
        'CheckB18
        '
        Me.CheckB18.AutoSize = True
        Me.CheckB18.BackColor = System.Drawing.Color.Transparent
        Me.CheckB18.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB18.FillImage = Nothing
        Me.CheckB18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB18.Location = New System.Drawing.Point(175, 70)
        Me.CheckB18.Name = "CheckB18"
        Me.CheckB18.Size = New System.Drawing.Size(42, 19)
        Me.CheckB18.TabIndex = 18
        Me.CheckB18.Text = "B18"
        Me.CheckB18.UseVisualStyleBackColor = True
        '
        'CheckB17
        '
        Me.CheckB17.AutoSize = True
        Me.CheckB17.BackColor = System.Drawing.Color.Transparent
        Me.CheckB17.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB17.FillImage = Nothing
        Me.CheckB17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB17.Location = New System.Drawing.Point(129, 70)
        Me.CheckB17.Name = "CheckB17"
        Me.CheckB17.Size = New System.Drawing.Size(42, 19)
        Me.CheckB17.TabIndex = 17
        Me.CheckB17.Text = "B17"
        Me.CheckB17.UseVisualStyleBackColor = True
        '
        'CheckB16
        '
        Me.CheckB16.AutoSize = True
        Me.CheckB16.BackColor = System.Drawing.Color.Transparent
        Me.CheckB16.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB16.FillImage = Nothing
        Me.CheckB16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB16.Location = New System.Drawing.Point(83, 70)
        Me.CheckB16.Name = "CheckB16"
        Me.CheckB16.Size = New System.Drawing.Size(42, 19)
        Me.CheckB16.TabIndex = 16
        Me.CheckB16.Text = "B16"
        Me.CheckB16.UseVisualStyleBackColor = True
        '
        'CheckB15
        '
        Me.CheckB15.AutoSize = True
        Me.CheckB15.BackColor = System.Drawing.Color.Transparent
        Me.CheckB15.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB15.FillImage = Nothing
        Me.CheckB15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB15.Location = New System.Drawing.Point(37, 70)
        Me.CheckB15.Name = "CheckB15"
        Me.CheckB15.Size = New System.Drawing.Size(42, 19)
        Me.CheckB15.TabIndex = 15
        Me.CheckB15.Text = "B15"
        Me.CheckB15.UseVisualStyleBackColor = True
        '
        'CheckB14
        '
        Me.CheckB14.AutoSize = True
        Me.CheckB14.BackColor = System.Drawing.Color.Transparent
        Me.CheckB14.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB14.FillImage = Nothing
        Me.CheckB14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB14.Location = New System.Drawing.Point(313, 47)
        Me.CheckB14.Name = "CheckB14"
        Me.CheckB14.Size = New System.Drawing.Size(42, 19)
        Me.CheckB14.TabIndex = 14
        Me.CheckB14.Text = "B14"
        Me.CheckB14.UseVisualStyleBackColor = True
        '
        'CheckB13
        '
        Me.CheckB13.AutoSize = True
        Me.CheckB13.BackColor = System.Drawing.Color.Transparent
        Me.CheckB13.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB13.FillImage = Nothing
        Me.CheckB13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB13.Location = New System.Drawing.Point(267, 47)
        Me.CheckB13.Name = "CheckB13"
        Me.CheckB13.Size = New System.Drawing.Size(42, 19)
        Me.CheckB13.TabIndex = 13
        Me.CheckB13.Text = "B13"
        Me.CheckB13.UseVisualStyleBackColor = True
        '
        'CheckB12
        '
        Me.CheckB12.AutoSize = True
        Me.CheckB12.BackColor = System.Drawing.Color.Transparent
        Me.CheckB12.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB12.FillImage = Nothing
        Me.CheckB12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB12.Location = New System.Drawing.Point(221, 47)
        Me.CheckB12.Name = "CheckB12"
        Me.CheckB12.Size = New System.Drawing.Size(42, 19)
        Me.CheckB12.TabIndex = 12
        Me.CheckB12.Text = "B12"
        Me.CheckB12.UseVisualStyleBackColor = True
        '
        'CheckB11
        '
        Me.CheckB11.AutoSize = True
        Me.CheckB11.BackColor = System.Drawing.Color.Transparent
        Me.CheckB11.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB11.FillImage = Nothing
        Me.CheckB11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB11.Location = New System.Drawing.Point(175, 47)
        Me.CheckB11.Name = "CheckB11"
        Me.CheckB11.Size = New System.Drawing.Size(42, 19)
        Me.CheckB11.TabIndex = 11
        Me.CheckB11.Text = "B11"
        Me.CheckB11.UseVisualStyleBackColor = True
        '
        'CheckB10
        '
        Me.CheckB10.AutoSize = True
        Me.CheckB10.BackColor = System.Drawing.Color.Transparent
        Me.CheckB10.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB10.FillImage = Nothing
        Me.CheckB10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB10.Location = New System.Drawing.Point(129, 47)
        Me.CheckB10.Name = "CheckB10"
        Me.CheckB10.Size = New System.Drawing.Size(42, 19)
        Me.CheckB10.TabIndex = 10
        Me.CheckB10.Text = "B10"
        Me.CheckB10.UseVisualStyleBackColor = True
        '
        'CheckB9
        '
        Me.CheckB9.AutoSize = True
        Me.CheckB9.BackColor = System.Drawing.Color.Transparent
        Me.CheckB9.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB9.FillImage = Nothing
        Me.CheckB9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB9.Location = New System.Drawing.Point(83, 47)
        Me.CheckB9.Name = "CheckB9"
        Me.CheckB9.Size = New System.Drawing.Size(36, 19)
        Me.CheckB9.TabIndex = 9
        Me.CheckB9.Text = "B9"
        Me.CheckB9.UseVisualStyleBackColor = True
        '
        'CheckB8
        '
        Me.CheckB8.AutoSize = True
        Me.CheckB8.BackColor = System.Drawing.Color.Transparent
        Me.CheckB8.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB8.FillImage = Nothing
        Me.CheckB8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB8.Location = New System.Drawing.Point(37, 47)
        Me.CheckB8.Name = "CheckB8"
        Me.CheckB8.Size = New System.Drawing.Size(36, 19)
        Me.CheckB8.TabIndex = 8
        Me.CheckB8.Text = "B8"
        Me.CheckB8.UseVisualStyleBackColor = True
        '
        'CheckB7
        '
        Me.CheckB7.AutoSize = True
        Me.CheckB7.BackColor = System.Drawing.Color.Transparent
        Me.CheckB7.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB7.FillImage = Nothing
        Me.CheckB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB7.Location = New System.Drawing.Point(313, 24)
        Me.CheckB7.Name = "CheckB7"
        Me.CheckB7.Size = New System.Drawing.Size(36, 19)
        Me.CheckB7.TabIndex = 7
        Me.CheckB7.Text = "B7"
        Me.CheckB7.UseVisualStyleBackColor = True
        '
        'CheckB6
        '
        Me.CheckB6.AutoSize = True
        Me.CheckB6.BackColor = System.Drawing.Color.Transparent
        Me.CheckB6.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB6.FillImage = Nothing
        Me.CheckB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB6.Location = New System.Drawing.Point(267, 24)
        Me.CheckB6.Name = "CheckB6"
        Me.CheckB6.Size = New System.Drawing.Size(36, 19)
        Me.CheckB6.TabIndex = 6
        Me.CheckB6.Text = "B6"
        Me.CheckB6.UseVisualStyleBackColor = True
        '
        'CheckB5
        '
        Me.CheckB5.AutoSize = True
        Me.CheckB5.BackColor = System.Drawing.Color.Transparent
        Me.CheckB5.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB5.FillImage = Nothing
        Me.CheckB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB5.Location = New System.Drawing.Point(221, 24)
        Me.CheckB5.Name = "CheckB5"
        Me.CheckB5.Size = New System.Drawing.Size(36, 19)
        Me.CheckB5.TabIndex = 5
        Me.CheckB5.Text = "B5"
        Me.CheckB5.UseVisualStyleBackColor = True
        '
        'CheckB4
        '
        Me.CheckB4.AutoSize = True
        Me.CheckB4.BackColor = System.Drawing.Color.Transparent
        Me.CheckB4.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB4.FillImage = Nothing
        Me.CheckB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB4.Location = New System.Drawing.Point(175, 24)
        Me.CheckB4.Name = "CheckB4"
        Me.CheckB4.Size = New System.Drawing.Size(36, 19)
        Me.CheckB4.TabIndex = 4
        Me.CheckB4.Text = "B4"
        Me.CheckB4.UseVisualStyleBackColor = True
        '
        'CheckB3
        '
        Me.CheckB3.AutoSize = True
        Me.CheckB3.BackColor = System.Drawing.Color.Transparent
        Me.CheckB3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB3.FillImage = Nothing
        Me.CheckB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB3.Location = New System.Drawing.Point(129, 24)
        Me.CheckB3.Name = "CheckB3"
        Me.CheckB3.Size = New System.Drawing.Size(36, 19)
        Me.CheckB3.TabIndex = 3
        Me.CheckB3.Text = "B3"
        Me.CheckB3.UseVisualStyleBackColor = True
        '
        'CheckB2
        '
        Me.CheckB2.AutoSize = True
        Me.CheckB2.BackColor = System.Drawing.Color.Transparent
        Me.CheckB2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB2.FillImage = Nothing
        Me.CheckB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB2.Location = New System.Drawing.Point(83, 24)
        Me.CheckB2.Name = "CheckB2"
        Me.CheckB2.Size = New System.Drawing.Size(36, 19)
        Me.CheckB2.TabIndex = 2
        Me.CheckB2.Text = "B2"
        Me.CheckB2.UseVisualStyleBackColor = True
        '
        'CheckB1
        '
        Me.CheckB1.AutoSize = True
        Me.CheckB1.BackColor = System.Drawing.Color.Transparent
        Me.CheckB1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckB1.FillImage = Nothing
        Me.CheckB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckB1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckB1.Location = New System.Drawing.Point(37, 24)
        Me.CheckB1.Name = "CheckB1"
        Me.CheckB1.Size = New System.Drawing.Size(36, 19)
        Me.CheckB1.TabIndex = 1
        Me.CheckB1.Text = "B1"
        Me.CheckB1.UseVisualStyleBackColor = True
        '
        'ComboRegion
        '
        Me.ComboRegion.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboRegion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRegion.ForeColor = System.Drawing.Color.White
        Me.ComboRegion.FormattingEnabled = True
        Me.ComboRegion.Location = New System.Drawing.Point(58, 23)
        Me.ComboRegion.Name = "ComboRegion"
        Me.ComboRegion.Size = New System.Drawing.Size(114, 23)
        Me.ComboRegion.TabIndex = 1
        '
        'LabelReg
        '
        Me.LabelReg.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelReg.Location = New System.Drawing.Point(6, 26)
        Me.LabelReg.Name = "LabelReg"
        Me.LabelReg.Size = New System.Drawing.Size(51, 20)
        Me.LabelReg.TabIndex = 4
        Me.LabelReg.Text = "Perfil:"
        Me.LabelReg.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BarraTituloVentana.Size = New System.Drawing.Size(443, 25)
        Me.BarraTituloVentana.TabIndex = 10
        '
        'TituloVentana
        '
        Me.TituloVentana.BackColor = System.Drawing.Color.Transparent
        Me.TituloVentana.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TituloVentana.ForeColor = System.Drawing.Color.White
        Me.TituloVentana.Location = New System.Drawing.Point(26, 3)
        Me.TituloVentana.Name = "TituloVentana"
        Me.TituloVentana.Size = New System.Drawing.Size(392, 20)
        Me.TituloVentana.TabIndex = 29
        Me.TituloVentana.Text = "Configuración módem GSM"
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
        Me.BtnCerrar.Location = New System.Drawing.Point(417, 1)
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
        'GsmNetSet
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.CancelButton = Me.CancelarButton
        Me.ClientSize = New System.Drawing.Size(445, 330)
        Me.Controls.Add(Me.PanelContenedorFormulario)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GsmNetSet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduzca el nuevo valor"
        Me.TopMost = True
        Me.PanelContenedorFormulario.ResumeLayout(False)
        Me.GroupBoxGsmSet.ResumeLayout(False)
        Me.GroupBoxGsmSet.PerformLayout()
        Me.FrameNB.ResumeLayout(False)
        Me.GroupBoxBands.ResumeLayout(False)
        Me.GroupBoxBands.PerformLayout()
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
    Friend WithEvents GroupBoxGsmSet As System.Windows.Forms.GroupBox
    Friend WithEvents LabelReg As System.Windows.Forms.Label
    Friend WithEvents ComboRegion As System.Windows.Forms.ComboBox
    Friend WithEvents FrameNB As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxBands As System.Windows.Forms.GroupBox
    Friend WithEvents CheckB28 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB27 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB26 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB25 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB24 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB23 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB22 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB21 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB20 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB19 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB18 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB17 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB16 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB15 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB14 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB13 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB12 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB11 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB10 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB9 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB8 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB7 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB6 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB5 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB4 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB3 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB2 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckB1 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents ShowCATM1 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents ShowNBIOT As UniversalConfigTool.CustomRadioButton
    Friend WithEvents CheckM1 As UniversalConfigTool.CustomCheckBox
    Friend WithEvents CheckNB As UniversalConfigTool.CustomCheckBox
    Friend WithEvents Check4G As UniversalConfigTool.CustomCheckBox
    Friend WithEvents Check3G As UniversalConfigTool.CustomCheckBox
    Friend WithEvents Check2G As UniversalConfigTool.CustomCheckBox
    Friend WithEvents LabelPrio As System.Windows.Forms.Label
    Friend WithEvents RatDown As System.Windows.Forms.Button
    Friend WithEvents RatUp As System.Windows.Forms.Button
    Friend WithEvents RATList As System.Windows.Forms.ListBox
End Class
End Namespace
