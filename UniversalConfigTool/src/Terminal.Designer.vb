Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Terminal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Terminal))
        Me.TextWin = New System.Windows.Forms.RichTextBox()
        Me.EnviarFrame = New System.Windows.Forms.GroupBox()
        Me.ButtonSync = New System.Windows.Forms.Button()
        Me.TextTrama = New System.Windows.Forms.TextBox()
        Me.ButtonZenrilin = New System.Windows.Forms.Button()
        Me.TramaBut = New System.Windows.Forms.Button()
        Me.TextComando = New System.Windows.Forms.TextBox()
        Me.EnviarBut = New System.Windows.Forms.Button()
        Me.BorrarBut = New System.Windows.Forms.Button()
        Me.SaveBut = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TimerComms = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.CheckTrace = New CustomCheckBox()
        Me.EnviarFrame.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextWin
        '
        Me.TextWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextWin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWin.ForeColor = System.Drawing.Color.White
        Me.TextWin.HideSelection = False
        Me.TextWin.Location = New System.Drawing.Point(12, 12)
        Me.TextWin.Name = "TextWin"
        Me.TextWin.ReadOnly = True
        Me.TextWin.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.TextWin.Size = New System.Drawing.Size(728, 397)
        Me.TextWin.TabIndex = 0
        Me.TextWin.Text = ""
        '
        'EnviarFrame
        '
        Me.EnviarFrame.BackColor = System.Drawing.Color.Transparent
        Me.EnviarFrame.BackgroundImage = CType(resources.GetObject("EnviarFrame.BackgroundImage"), System.Drawing.Image)
        Me.EnviarFrame.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EnviarFrame.Controls.Add(Me.ButtonSync)
        Me.EnviarFrame.Controls.Add(Me.TextTrama)
        Me.EnviarFrame.Controls.Add(Me.ButtonZenrilin)
        Me.EnviarFrame.Controls.Add(Me.TramaBut)
        Me.EnviarFrame.Controls.Add(Me.TextComando)
        Me.EnviarFrame.Controls.Add(Me.EnviarBut)
        Me.EnviarFrame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnviarFrame.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnviarFrame.ForeColor = System.Drawing.Color.White
        Me.EnviarFrame.Location = New System.Drawing.Point(12, 415)
        Me.EnviarFrame.Name = "EnviarFrame"
        Me.EnviarFrame.Size = New System.Drawing.Size(589, 140)
        Me.EnviarFrame.TabIndex = 1
        Me.EnviarFrame.TabStop = False
        Me.EnviarFrame.Text = "Enviar"
        '
        'ButtonSync
        '
        Me.ButtonSync.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonSync.BackgroundImage = CType(resources.GetObject("ButtonSync.BackgroundImage"), System.Drawing.Image)
        Me.ButtonSync.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSync.FlatAppearance.BorderSize = 0
        Me.ButtonSync.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonSync.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonSync.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSync.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSync.Location = New System.Drawing.Point(186, 98)
        Me.ButtonSync.Name = "ButtonSync"
        Me.ButtonSync.Size = New System.Drawing.Size(150, 27)
        Me.ButtonSync.TabIndex = 1
        Me.ButtonSync.Text = "Sincronizar reloj"
        Me.ButtonSync.UseVisualStyleBackColor = False
        Me.ButtonSync.Visible = False
        '
        'TextTrama
        '
        Me.TextTrama.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.TextTrama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTrama.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTrama.ForeColor = System.Drawing.Color.White
        Me.TextTrama.Location = New System.Drawing.Point(186, 61)
        Me.TextTrama.Name = "TextTrama"
        Me.TextTrama.Size = New System.Drawing.Size(383, 23)
        Me.TextTrama.TabIndex = 3
        '
        'ButtonZenrilin
        '
        Me.ButtonZenrilin.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonZenrilin.BackgroundImage = CType(resources.GetObject("ButtonZenrilin.BackgroundImage"), System.Drawing.Image)
        Me.ButtonZenrilin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonZenrilin.FlatAppearance.BorderSize = 0
        Me.ButtonZenrilin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonZenrilin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonZenrilin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonZenrilin.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonZenrilin.Location = New System.Drawing.Point(18, 98)
        Me.ButtonZenrilin.Name = "ButtonZenrilin"
        Me.ButtonZenrilin.Size = New System.Drawing.Size(150, 27)
        Me.ButtonZenrilin.TabIndex = 0
        Me.ButtonZenrilin.Text = "Conectar a Zenrilin"
        Me.ButtonZenrilin.UseVisualStyleBackColor = False
        '
        'TramaBut
        '
        Me.TramaBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.TramaBut.BackgroundImage = CType(resources.GetObject("TramaBut.BackgroundImage"), System.Drawing.Image)
        Me.TramaBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TramaBut.FlatAppearance.BorderSize = 0
        Me.TramaBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.TramaBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.TramaBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TramaBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TramaBut.Location = New System.Drawing.Point(18, 59)
        Me.TramaBut.Name = "TramaBut"
        Me.TramaBut.Size = New System.Drawing.Size(150, 27)
        Me.TramaBut.TabIndex = 2
        Me.TramaBut.Text = "Enviar trama"
        Me.TramaBut.UseVisualStyleBackColor = False
        '
        'TextComando
        '
        Me.TextComando.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.TextComando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextComando.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextComando.ForeColor = System.Drawing.Color.White
        Me.TextComando.Location = New System.Drawing.Point(186, 22)
        Me.TextComando.Name = "TextComando"
        Me.TextComando.Size = New System.Drawing.Size(383, 23)
        Me.TextComando.TabIndex = 1
        '
        'EnviarBut
        '
        Me.EnviarBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.EnviarBut.BackgroundImage = CType(resources.GetObject("EnviarBut.BackgroundImage"), System.Drawing.Image)
        Me.EnviarBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EnviarBut.FlatAppearance.BorderSize = 0
        Me.EnviarBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.EnviarBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.EnviarBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnviarBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnviarBut.Location = New System.Drawing.Point(18, 20)
        Me.EnviarBut.Name = "EnviarBut"
        Me.EnviarBut.Size = New System.Drawing.Size(150, 27)
        Me.EnviarBut.TabIndex = 0
        Me.EnviarBut.Text = "Enviar comando"
        Me.EnviarBut.UseVisualStyleBackColor = False
        '
        'BorrarBut
        '
        Me.BorrarBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BorrarBut.BackgroundImage = CType(resources.GetObject("BorrarBut.BackgroundImage"), System.Drawing.Image)
        Me.BorrarBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorrarBut.FlatAppearance.BorderSize = 0
        Me.BorrarBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BorrarBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BorrarBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorrarBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorrarBut.ForeColor = System.Drawing.Color.White
        Me.BorrarBut.Location = New System.Drawing.Point(619, 470)
        Me.BorrarBut.Name = "BorrarBut"
        Me.BorrarBut.Size = New System.Drawing.Size(122, 29)
        Me.BorrarBut.TabIndex = 3
        Me.BorrarBut.Text = "Borrar"
        Me.BorrarBut.UseVisualStyleBackColor = False
        '
        'SaveBut
        '
        Me.SaveBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.SaveBut.BackgroundImage = CType(resources.GetObject("SaveBut.BackgroundImage"), System.Drawing.Image)
        Me.SaveBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveBut.FlatAppearance.BorderSize = 0
        Me.SaveBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SaveBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SaveBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBut.ForeColor = System.Drawing.Color.White
        Me.SaveBut.Location = New System.Drawing.Point(619, 516)
        Me.SaveBut.Name = "SaveBut"
        Me.SaveBut.Size = New System.Drawing.Size(122, 29)
        Me.SaveBut.TabIndex = 4
        Me.SaveBut.Text = "Salvar"
        Me.SaveBut.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'TimerComms
        '
        Me.TimerComms.Enabled = True
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'CheckTrace
        '
        Me.CheckTrace.AutoSize = True
        Me.CheckTrace.BackColor = System.Drawing.Color.Transparent
        Me.CheckTrace.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckTrace.FillImage = Nothing
        Me.CheckTrace.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckTrace.ForeColor = System.Drawing.Color.White
        Me.CheckTrace.Location = New System.Drawing.Point(628, 424)
        Me.CheckTrace.Name = "CheckTrace"
        Me.CheckTrace.Size = New System.Drawing.Size(104, 19)
        Me.CheckTrace.TabIndex = 2
        Me.CheckTrace.Text = "Habilitar trazas"
        Me.CheckTrace.UseVisualStyleBackColor = False
        '
        'Terminal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.SaveBut)
        Me.Controls.Add(Me.BorrarBut)
        Me.Controls.Add(Me.CheckTrace)
        Me.Controls.Add(Me.EnviarFrame)
        Me.Controls.Add(Me.TextWin)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Terminal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.EnviarFrame.ResumeLayout(False)
        Me.EnviarFrame.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextWin As System.Windows.Forms.RichTextBox
    Friend WithEvents EnviarFrame As System.Windows.Forms.GroupBox
    Friend WithEvents TextTrama As System.Windows.Forms.TextBox
    Friend WithEvents TramaBut As System.Windows.Forms.Button
    Friend WithEvents TextComando As System.Windows.Forms.TextBox
    Friend WithEvents EnviarBut As System.Windows.Forms.Button
    Friend WithEvents CheckTrace As UniversalConfigTool.CustomCheckBox
    Friend WithEvents BorrarBut As System.Windows.Forms.Button
    Friend WithEvents SaveBut As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TimerComms As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents ButtonZenrilin As System.Windows.Forms.Button
    Friend WithEvents ButtonSync As System.Windows.Forms.Button
End Class
End Namespace
