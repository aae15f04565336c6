Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MicroPLC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MicroPLC))
        Me.Script = New System.Windows.Forms.ListBox()
        Me.LabelClickToEdit = New System.Windows.Forms.Label()
        Me.FreeMem = New System.Windows.Forms.Label()
        Me.BtnDesplazarAbajo = New System.Windows.Forms.Button()
        Me.BtnDesplazarArriba = New System.Windows.Forms.Button()
        Me.Input = New System.Windows.Forms.TextBox()
        Me.ImportBut = New System.Windows.Forms.Button()
        Me.ExportBut = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DelBut = New System.Windows.Forms.Button()
        Me.FrameControl = New System.Windows.Forms.GroupBox()
        Me.PBar = New System.Windows.Forms.ProgressBar()
        Me.ButtonSimul = New System.Windows.Forms.Button()
        Me.WrBut = New System.Windows.Forms.Button()
        Me.LedStop = New System.Windows.Forms.Panel()
        Me.LabelStop = New System.Windows.Forms.Label()
        Me.LedRun = New System.Windows.Forms.Panel()
        Me.LabelRun = New System.Windows.Forms.Label()
        Me.ListBoxVerify = New System.Windows.Forms.ListBox()
        Me.ButtonVerify = New System.Windows.Forms.Button()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonRun = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PatronLedApagado = New System.Windows.Forms.Panel()
        Me.PatronLedVerde = New System.Windows.Forms.Panel()
        Me.PatronLedNaranja = New System.Windows.Forms.Panel()
        Me.FrameVersion = New System.Windows.Forms.GroupBox()
        Me.opPLC2 = New UniversalConfigTool.CustomRadioButton()
        Me.opPLC = New UniversalConfigTool.CustomRadioButton()
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.ButtonWLine = New System.Windows.Forms.Button()
        Me.LinkManMPLC2 = New System.Windows.Forms.LinkLabel()
        Me.ButtonPageDel = New System.Windows.Forms.Button()
        Me.PCircle = New UniversalConfigTool.ProgressCircle()
        Me.FrameControl.SuspendLayout()
        Me.FrameVersion.SuspendLayout()
        Me.SuspendLayout()
        '
        'Script
        '
        Me.Script.AllowDrop = True
        Me.Script.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Script.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Script.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Script.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Script.ForeColor = System.Drawing.Color.White
        Me.Script.FormattingEnabled = True
        Me.Script.HorizontalExtent = 10
        Me.Script.HorizontalScrollbar = True
        Me.Script.ItemHeight = 15
        Me.Script.Location = New System.Drawing.Point(18, 132)
        Me.Script.Name = "Script"
        Me.Script.Size = New System.Drawing.Size(710, 422)
        Me.Script.TabIndex = 21
        '
        'LabelClickToEdit
        '
        Me.LabelClickToEdit.AutoSize = True
        Me.LabelClickToEdit.BackColor = System.Drawing.Color.Transparent
        Me.LabelClickToEdit.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClickToEdit.ForeColor = System.Drawing.Color.White
        Me.LabelClickToEdit.Location = New System.Drawing.Point(15, 114)
        Me.LabelClickToEdit.Name = "LabelClickToEdit"
        Me.LabelClickToEdit.Size = New System.Drawing.Size(127, 15)
        Me.LabelClickToEdit.TabIndex = 40
        Me.LabelClickToEdit.Text = "Doble click para editar:"
        '
        'FreeMem
        '
        Me.FreeMem.AutoSize = True
        Me.FreeMem.BackColor = System.Drawing.Color.Transparent
        Me.FreeMem.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreeMem.ForeColor = System.Drawing.Color.White
        Me.FreeMem.Location = New System.Drawing.Point(510, 109)
        Me.FreeMem.Name = "FreeMem"
        Me.FreeMem.Size = New System.Drawing.Size(162, 20)
        Me.FreeMem.TabIndex = 39
        Me.FreeMem.Text = "Memoria restante 1024"
        '
        'BtnDesplazarAbajo
        '
        Me.BtnDesplazarAbajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnDesplazarAbajo.BackgroundImage = CType(resources.GetObject("BtnDesplazarAbajo.BackgroundImage"), System.Drawing.Image)
        Me.BtnDesplazarAbajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDesplazarAbajo.FlatAppearance.BorderSize = 0
        Me.BtnDesplazarAbajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAbajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarAbajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDesplazarAbajo.ForeColor = System.Drawing.Color.White
        Me.BtnDesplazarAbajo.Location = New System.Drawing.Point(734, 335)
        Me.BtnDesplazarAbajo.Name = "BtnDesplazarAbajo"
        Me.BtnDesplazarAbajo.Size = New System.Drawing.Size(22, 22)
        Me.BtnDesplazarAbajo.TabIndex = 57
        Me.BtnDesplazarAbajo.Text = "↓"
        Me.BtnDesplazarAbajo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDesplazarAbajo.UseVisualStyleBackColor = False
        '
        'BtnDesplazarArriba
        '
        Me.BtnDesplazarArriba.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnDesplazarArriba.BackgroundImage = CType(resources.GetObject("BtnDesplazarArriba.BackgroundImage"), System.Drawing.Image)
        Me.BtnDesplazarArriba.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDesplazarArriba.FlatAppearance.BorderSize = 0
        Me.BtnDesplazarArriba.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarArriba.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BtnDesplazarArriba.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDesplazarArriba.ForeColor = System.Drawing.Color.White
        Me.BtnDesplazarArriba.Location = New System.Drawing.Point(734, 311)
        Me.BtnDesplazarArriba.Name = "BtnDesplazarArriba"
        Me.BtnDesplazarArriba.Size = New System.Drawing.Size(22, 22)
        Me.BtnDesplazarArriba.TabIndex = 56
        Me.BtnDesplazarArriba.Text = "↑"
        Me.BtnDesplazarArriba.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDesplazarArriba.UseVisualStyleBackColor = False
        '
        'Input
        '
        Me.Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Input.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Input.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Input.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input.ForeColor = System.Drawing.Color.White
        Me.Input.Location = New System.Drawing.Point(18, 79)
        Me.Input.MaxLength = 160
        Me.Input.Name = "Input"
        Me.Input.Size = New System.Drawing.Size(528, 23)
        Me.Input.TabIndex = 59
        '
        'ImportBut
        '
        Me.ImportBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ImportBut.BackgroundImage = CType(resources.GetObject("ImportBut.BackgroundImage"), System.Drawing.Image)
        Me.ImportBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ImportBut.FlatAppearance.BorderSize = 0
        Me.ImportBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ImportBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ImportBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportBut.ForeColor = System.Drawing.Color.White
        Me.ImportBut.Location = New System.Drawing.Point(18, 13)
        Me.ImportBut.Name = "ImportBut"
        Me.ImportBut.Size = New System.Drawing.Size(100, 29)
        Me.ImportBut.TabIndex = 62
        Me.ImportBut.Text = "Importar"
        Me.ImportBut.UseVisualStyleBackColor = False
        '
        'ExportBut
        '
        Me.ExportBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ExportBut.BackgroundImage = CType(resources.GetObject("ExportBut.BackgroundImage"), System.Drawing.Image)
        Me.ExportBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ExportBut.FlatAppearance.BorderSize = 0
        Me.ExportBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ExportBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ExportBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportBut.ForeColor = System.Drawing.Color.White
        Me.ExportBut.Location = New System.Drawing.Point(124, 13)
        Me.ExportBut.Name = "ExportBut"
        Me.ExportBut.Size = New System.Drawing.Size(100, 29)
        Me.ExportBut.TabIndex = 63
        Me.ExportBut.Text = "Exportar"
        Me.ExportBut.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'DelBut
        '
        Me.DelBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.DelBut.BackgroundImage = CType(resources.GetObject("DelBut.BackgroundImage"), System.Drawing.Image)
        Me.DelBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DelBut.FlatAppearance.BorderSize = 0
        Me.DelBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DelBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DelBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DelBut.ForeColor = System.Drawing.Color.White
        Me.DelBut.Location = New System.Drawing.Point(734, 132)
        Me.DelBut.Name = "DelBut"
        Me.DelBut.Size = New System.Drawing.Size(22, 22)
        Me.DelBut.TabIndex = 64
        Me.DelBut.Text = "x"
        Me.DelBut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DelBut.UseVisualStyleBackColor = False
        '
        'FrameControl
        '
        Me.FrameControl.BackColor = System.Drawing.Color.Transparent
        Me.FrameControl.Controls.Add(Me.PBar)
        Me.FrameControl.Controls.Add(Me.ButtonSimul)
        Me.FrameControl.Controls.Add(Me.WrBut)
        Me.FrameControl.Controls.Add(Me.LedStop)
        Me.FrameControl.Controls.Add(Me.LabelStop)
        Me.FrameControl.Controls.Add(Me.LedRun)
        Me.FrameControl.Controls.Add(Me.LabelRun)
        Me.FrameControl.Controls.Add(Me.ListBoxVerify)
        Me.FrameControl.Controls.Add(Me.ButtonVerify)
        Me.FrameControl.Controls.Add(Me.ButtonStop)
        Me.FrameControl.Controls.Add(Me.ButtonRun)
        Me.FrameControl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameControl.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameControl.ForeColor = System.Drawing.Color.White
        Me.FrameControl.Location = New System.Drawing.Point(777, 217)
        Me.FrameControl.Name = "FrameControl"
        Me.FrameControl.Size = New System.Drawing.Size(384, 337)
        Me.FrameControl.TabIndex = 65
        Me.FrameControl.TabStop = False
        Me.FrameControl.Text = "Panel control MicroPLC"
        '
        'PBar
        '
        Me.PBar.Location = New System.Drawing.Point(16, 96)
        Me.PBar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PBar.Name = "PBar"
        Me.PBar.Size = New System.Drawing.Size(354, 10)
        Me.PBar.TabIndex = 118
        Me.PBar.Visible = False
        '
        'ButtonSimul
        '
        Me.ButtonSimul.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonSimul.BackgroundImage = CType(resources.GetObject("ButtonSimul.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSimul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSimul.FlatAppearance.BorderSize = 0
        Me.ButtonSimul.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonSimul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonSimul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSimul.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSimul.ForeColor = System.Drawing.Color.White
        Me.ButtonSimul.Location = New System.Drawing.Point(146, 61)
        Me.ButtonSimul.Name = "ButtonSimul"
        Me.ButtonSimul.Size = New System.Drawing.Size(94, 29)
        Me.ButtonSimul.TabIndex = 120
        Me.ButtonSimul.Text = "Monitor"
        Me.ButtonSimul.UseVisualStyleBackColor = False
        '
        'WrBut
        '
        Me.WrBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.WrBut.BackgroundImage = CType(resources.GetObject("WrBut.BackgroundImage"), System.Drawing.Image)
        Me.WrBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WrBut.FlatAppearance.BorderSize = 0
        Me.WrBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.WrBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.WrBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WrBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WrBut.ForeColor = System.Drawing.Color.White
        Me.WrBut.Location = New System.Drawing.Point(270, 61)
        Me.WrBut.Name = "WrBut"
        Me.WrBut.Size = New System.Drawing.Size(100, 29)
        Me.WrBut.TabIndex = 118
        Me.WrBut.Text = "Escribir"
        Me.WrBut.UseVisualStyleBackColor = False
        '
        'LedStop
        '
        Me.LedStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedStop.Location = New System.Drawing.Point(317, 41)
        Me.LedStop.Name = "LedStop"
        Me.LedStop.Size = New System.Drawing.Size(20, 8)
        Me.LedStop.TabIndex = 119
        '
        'LabelStop
        '
        Me.LabelStop.AutoSize = True
        Me.LabelStop.BackColor = System.Drawing.Color.Transparent
        Me.LabelStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelStop.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelStop.Location = New System.Drawing.Point(337, 38)
        Me.LabelStop.Name = "LabelStop"
        Me.LabelStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelStop.Size = New System.Drawing.Size(33, 13)
        Me.LabelStop.TabIndex = 118
        Me.LabelStop.Text = "STOP"
        Me.LabelStop.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LedRun
        '
        Me.LedRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedRun.Location = New System.Drawing.Point(317, 22)
        Me.LedRun.Name = "LedRun"
        Me.LedRun.Size = New System.Drawing.Size(20, 8)
        Me.LedRun.TabIndex = 117
        '
        'LabelRun
        '
        Me.LabelRun.AutoSize = True
        Me.LabelRun.BackColor = System.Drawing.Color.Transparent
        Me.LabelRun.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRun.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRun.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.LabelRun.Location = New System.Drawing.Point(337, 19)
        Me.LabelRun.Name = "LabelRun"
        Me.LabelRun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRun.Size = New System.Drawing.Size(28, 13)
        Me.LabelRun.TabIndex = 116
        Me.LabelRun.Text = "RUN"
        Me.LabelRun.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ListBoxVerify
        '
        Me.ListBoxVerify.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ListBoxVerify.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxVerify.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxVerify.ForeColor = System.Drawing.Color.White
        Me.ListBoxVerify.FormattingEnabled = True
        Me.ListBoxVerify.ItemHeight = 15
        Me.ListBoxVerify.Location = New System.Drawing.Point(16, 108)
        Me.ListBoxVerify.Name = "ListBoxVerify"
        Me.ListBoxVerify.Size = New System.Drawing.Size(354, 212)
        Me.ListBoxVerify.TabIndex = 68
        '
        'ButtonVerify
        '
        Me.ButtonVerify.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonVerify.BackgroundImage = CType(resources.GetObject("ButtonVerify.BackgroundImage"), System.Drawing.Image)
        Me.ButtonVerify.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonVerify.FlatAppearance.BorderSize = 0
        Me.ButtonVerify.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonVerify.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonVerify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVerify.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVerify.ForeColor = System.Drawing.Color.White
        Me.ButtonVerify.Location = New System.Drawing.Point(146, 22)
        Me.ButtonVerify.Name = "ButtonVerify"
        Me.ButtonVerify.Size = New System.Drawing.Size(94, 29)
        Me.ButtonVerify.TabIndex = 76
        Me.ButtonVerify.Text = "Verificar"
        Me.ButtonVerify.UseVisualStyleBackColor = False
        '
        'ButtonStop
        '
        Me.ButtonStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonStop.BackgroundImage = CType(resources.GetObject("ButtonStop.BackgroundImage"), System.Drawing.Image)
        Me.ButtonStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonStop.FlatAppearance.BorderSize = 0
        Me.ButtonStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStop.ForeColor = System.Drawing.Color.White
        Me.ButtonStop.Location = New System.Drawing.Point(16, 61)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(94, 29)
        Me.ButtonStop.TabIndex = 75
        Me.ButtonStop.Text = "STOP"
        Me.ButtonStop.UseVisualStyleBackColor = False
        '
        'ButtonRun
        '
        Me.ButtonRun.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonRun.BackgroundImage = CType(resources.GetObject("ButtonRun.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRun.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonRun.FlatAppearance.BorderSize = 0
        Me.ButtonRun.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRun.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonRun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRun.ForeColor = System.Drawing.Color.White
        Me.ButtonRun.Location = New System.Drawing.Point(16, 22)
        Me.ButtonRun.Name = "ButtonRun"
        Me.ButtonRun.Size = New System.Drawing.Size(94, 29)
        Me.ButtonRun.TabIndex = 74
        Me.ButtonRun.Text = "RUN"
        Me.ButtonRun.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.DimGray
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(736, 546)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedApagado.TabIndex = 115
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedVerde
        '
        Me.PatronLedVerde.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PatronLedVerde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedVerde.Location = New System.Drawing.Point(736, 540)
        Me.PatronLedVerde.Name = "PatronLedVerde"
        Me.PatronLedVerde.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedVerde.TabIndex = 114
        Me.PatronLedVerde.Visible = False
        '
        'PatronLedNaranja
        '
        Me.PatronLedNaranja.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PatronLedNaranja.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedNaranja.Location = New System.Drawing.Point(736, 519)
        Me.PatronLedNaranja.Name = "PatronLedNaranja"
        Me.PatronLedNaranja.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedNaranja.TabIndex = 116
        Me.PatronLedNaranja.Visible = False
        '
        'FrameVersion
        '
        Me.FrameVersion.BackColor = System.Drawing.Color.Transparent
        Me.FrameVersion.Controls.Add(Me.opPLC2)
        Me.FrameVersion.Controls.Add(Me.opPLC)
        Me.FrameVersion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameVersion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameVersion.ForeColor = System.Drawing.Color.White
        Me.FrameVersion.Location = New System.Drawing.Point(777, 147)
        Me.FrameVersion.Name = "FrameVersion"
        Me.FrameVersion.Size = New System.Drawing.Size(384, 64)
        Me.FrameVersion.TabIndex = 117
        Me.FrameVersion.TabStop = False
        Me.FrameVersion.Text = "Version"
        '
        'opPLC2
        '
        Me.opPLC2.AutoSize = True
        Me.opPLC2.BackColor = System.Drawing.Color.Transparent
        Me.opPLC2.Checked = True
        Me.opPLC2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.opPLC2.FillImage = Nothing
        Me.opPLC2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.opPLC2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opPLC2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.opPLC2.Location = New System.Drawing.Point(16, 19)
        Me.opPLC2.Name = "opPLC2"
        Me.opPLC2.Size = New System.Drawing.Size(87, 19)
        Me.opPLC2.TabIndex = 111
        Me.opPLC2.TabStop = True
        Me.opPLC2.Text = "MicroPLC-II"
        Me.opPLC2.UseVisualStyleBackColor = False
        '
        'opPLC
        '
        Me.opPLC.AutoSize = True
        Me.opPLC.BackColor = System.Drawing.Color.Transparent
        Me.opPLC.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.opPLC.FillImage = Nothing
        Me.opPLC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.opPLC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opPLC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.opPLC.Location = New System.Drawing.Point(16, 38)
        Me.opPLC.Name = "opPLC"
        Me.opPLC.Size = New System.Drawing.Size(76, 19)
        Me.opPLC.TabIndex = 110
        Me.opPLC.Text = "MicroPLC"
        Me.opPLC.UseVisualStyleBackColor = False
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'ButtonWLine
        '
        Me.ButtonWLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonWLine.BackgroundImage = CType(resources.GetObject("ButtonWLine.BackgroundImage"), System.Drawing.Image)
        Me.ButtonWLine.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWLine.FlatAppearance.BorderSize = 0
        Me.ButtonWLine.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWLine.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWLine.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWLine.ForeColor = System.Drawing.Color.White
        Me.ButtonWLine.Location = New System.Drawing.Point(564, 79)
        Me.ButtonWLine.Name = "ButtonWLine"
        Me.ButtonWLine.Size = New System.Drawing.Size(100, 23)
        Me.ButtonWLine.TabIndex = 119
        Me.ButtonWLine.Text = "Linea en blanco"
        Me.ButtonWLine.UseVisualStyleBackColor = False
        '
        'LinkManMPLC2
        '
        Me.LinkManMPLC2.AutoSize = True
        Me.LinkManMPLC2.BackColor = System.Drawing.Color.Transparent
        Me.LinkManMPLC2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkManMPLC2.LinkColor = System.Drawing.SystemColors.ButtonFace
        Me.LinkManMPLC2.Location = New System.Drawing.Point(15, 53)
        Me.LinkManMPLC2.Name = "LinkManMPLC2"
        Me.LinkManMPLC2.Size = New System.Drawing.Size(113, 15)
        Me.LinkManMPLC2.TabIndex = 124
        Me.LinkManMPLC2.TabStop = True
        Me.LinkManMPLC2.Text = "Manual MicroPLC-II"
        '
        'ButtonPageDel
        '
        Me.ButtonPageDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonPageDel.BackgroundImage = CType(resources.GetObject("ButtonPageDel.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPageDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonPageDel.FlatAppearance.BorderSize = 0
        Me.ButtonPageDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonPageDel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonPageDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPageDel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPageDel.ForeColor = System.Drawing.Color.White
        Me.ButtonPageDel.Location = New System.Drawing.Point(564, 49)
        Me.ButtonPageDel.Name = "ButtonPageDel"
        Me.ButtonPageDel.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPageDel.TabIndex = 125
        Me.ButtonPageDel.Text = "Borrar página"
        Me.ButtonPageDel.UseVisualStyleBackColor = False
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.ForeColor = System.Drawing.Color.White
        Me.PCircle.Location = New System.Drawing.Point(678, 79)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 41
        '
        'MicroPLC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.ButtonPageDel)
        Me.Controls.Add(Me.LinkManMPLC2)
        Me.Controls.Add(Me.ButtonWLine)
        Me.Controls.Add(Me.FrameVersion)
        Me.Controls.Add(Me.PatronLedNaranja)
        Me.Controls.Add(Me.FrameControl)
        Me.Controls.Add(Me.DelBut)
        Me.Controls.Add(Me.PatronLedApagado)
        Me.Controls.Add(Me.PatronLedVerde)
        Me.Controls.Add(Me.ExportBut)
        Me.Controls.Add(Me.ImportBut)
        Me.Controls.Add(Me.Input)
        Me.Controls.Add(Me.BtnDesplazarAbajo)
        Me.Controls.Add(Me.BtnDesplazarArriba)
        Me.Controls.Add(Me.PCircle)
        Me.Controls.Add(Me.LabelClickToEdit)
        Me.Controls.Add(Me.FreeMem)
        Me.Controls.Add(Me.Script)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MicroPLC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameControl.ResumeLayout(False)
        Me.FrameControl.PerformLayout()
        Me.FrameVersion.ResumeLayout(False)
        Me.FrameVersion.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Script As System.Windows.Forms.ListBox
    Friend WithEvents PCircle As UniversalConfigTool.ProgressCircle
    Friend WithEvents LabelClickToEdit As System.Windows.Forms.Label
    Friend WithEvents FreeMem As System.Windows.Forms.Label
    Friend WithEvents BtnDesplazarAbajo As System.Windows.Forms.Button
    Friend WithEvents BtnDesplazarArriba As System.Windows.Forms.Button
    Friend WithEvents Input As System.Windows.Forms.TextBox
    Friend WithEvents ImportBut As System.Windows.Forms.Button
    Friend WithEvents ExportBut As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DelBut As System.Windows.Forms.Button
    Friend WithEvents FrameControl As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonVerify As System.Windows.Forms.Button
    Friend WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents ButtonRun As System.Windows.Forms.Button
    Friend WithEvents ListBoxVerify As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents opPLC2 As UniversalConfigTool.CustomRadioButton
    Friend WithEvents opPLC As UniversalConfigTool.CustomRadioButton
    Friend WithEvents LedStop As System.Windows.Forms.Panel
    Public WithEvents LabelStop As System.Windows.Forms.Label
    Friend WithEvents LedRun As System.Windows.Forms.Panel
    Public WithEvents LabelRun As System.Windows.Forms.Label
    Friend WithEvents PatronLedApagado As System.Windows.Forms.Panel
    Friend WithEvents PatronLedVerde As System.Windows.Forms.Panel
    Friend WithEvents PatronLedNaranja As System.Windows.Forms.Panel
    Friend WithEvents FrameVersion As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSimul As System.Windows.Forms.Button
    Friend WithEvents WrBut As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents PBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonWLine As System.Windows.Forms.Button
    Friend WithEvents LinkManMPLC2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonPageDel As System.Windows.Forms.Button
End Class
End Namespace
