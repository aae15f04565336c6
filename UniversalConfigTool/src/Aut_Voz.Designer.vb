Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Aut_Voz
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aut_Voz))
        Me.ACKCheck = New UniversalConfigTool.CustomCheckBox()
        Me.MacroLabel = New System.Windows.Forms.Label()
        Me.PNMacro = New System.Windows.Forms.ComboBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.PhoneText = New System.Windows.Forms.TextBox()
        Me.Anadir = New System.Windows.Forms.Button()
        Me.Del = New System.Windows.Forms.Button()
        Me.SearchBut = New System.Windows.Forms.Button()
        Me.ReadBut = New System.Windows.Forms.Button()
        Me.WriteBut = New System.Windows.Forms.Button()
        Me.PhoneList = New System.Windows.Forms.ListBox()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.PBar = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'ACKCheck
        '
        Me.ACKCheck.BackColor = System.Drawing.Color.Transparent
        Me.ACKCheck.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ACKCheck.FillImage = Nothing
        Me.ACKCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ACKCheck.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACKCheck.ForeColor = System.Drawing.Color.White
        Me.ACKCheck.Location = New System.Drawing.Point(28, 54)
        Me.ACKCheck.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ACKCheck.Name = "ACKCheck"
        Me.ACKCheck.Size = New System.Drawing.Size(154, 21)
        Me.ACKCheck.TabIndex = 6
        Me.ACKCheck.Text = "Habilitar acuse de recibo"
        Me.ACKCheck.UseVisualStyleBackColor = False
        Me.ACKCheck.Visible = False
        '
        'MacroLabel
        '
        Me.MacroLabel.BackColor = System.Drawing.Color.Transparent
        Me.MacroLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MacroLabel.ForeColor = System.Drawing.Color.White
        Me.MacroLabel.Location = New System.Drawing.Point(206, 50)
        Me.MacroLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MacroLabel.Name = "MacroLabel"
        Me.MacroLabel.Size = New System.Drawing.Size(122, 43)
        Me.MacroLabel.TabIndex = 7
        Me.MacroLabel.Text = "Macro a ejecutar por llamada de voz"
        '
        'PNMacro
        '
        Me.PNMacro.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PNMacro.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PNMacro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PNMacro.ForeColor = System.Drawing.Color.White
        Me.PNMacro.FormattingEnabled = True
        Me.PNMacro.Items.AddRange(New Object() {"No", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14"})
        Me.PNMacro.Location = New System.Drawing.Point(242, 85)
        Me.PNMacro.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PNMacro.Name = "PNMacro"
        Me.PNMacro.Size = New System.Drawing.Size(47, 23)
        Me.PNMacro.TabIndex = 8
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.BackColor = System.Drawing.Color.Transparent
        Me.PhoneLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneLabel.ForeColor = System.Drawing.Color.White
        Me.PhoneLabel.Location = New System.Drawing.Point(206, 122)
        Me.PhoneLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(56, 15)
        Me.PhoneLabel.TabIndex = 9
        Me.PhoneLabel.Text = "Telefono:"
        '
        'PhoneText
        '
        Me.PhoneText.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PhoneText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhoneText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneText.ForeColor = System.Drawing.Color.White
        Me.PhoneText.Location = New System.Drawing.Point(206, 141)
        Me.PhoneText.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PhoneText.MaxLength = 16
        Me.PhoneText.Name = "PhoneText"
        Me.PhoneText.Size = New System.Drawing.Size(112, 23)
        Me.PhoneText.TabIndex = 10
        '
        'Anadir
        '
        Me.Anadir.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Anadir.BackgroundImage = CType(resources.GetObject("Anadir.BackgroundImage"), System.Drawing.Image)
        Me.Anadir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Anadir.FlatAppearance.BorderSize = 0
        Me.Anadir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Anadir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Anadir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Anadir.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anadir.ForeColor = System.Drawing.Color.White
        Me.Anadir.Location = New System.Drawing.Point(206, 178)
        Me.Anadir.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Anadir.Name = "Anadir"
        Me.Anadir.Size = New System.Drawing.Size(113, 29)
        Me.Anadir.TabIndex = 11
        Me.Anadir.Text = "Add"
        Me.Anadir.UseVisualStyleBackColor = False
        '
        'Del
        '
        Me.Del.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Del.BackgroundImage = CType(resources.GetObject("Del.BackgroundImage"), System.Drawing.Image)
        Me.Del.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Del.FlatAppearance.BorderSize = 0
        Me.Del.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Del.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Del.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Del.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Del.ForeColor = System.Drawing.Color.White
        Me.Del.Location = New System.Drawing.Point(206, 224)
        Me.Del.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Del.Name = "Del"
        Me.Del.Size = New System.Drawing.Size(113, 29)
        Me.Del.TabIndex = 12
        Me.Del.Text = "Del"
        Me.Del.UseVisualStyleBackColor = False
        '
        'SearchBut
        '
        Me.SearchBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.SearchBut.BackgroundImage = CType(resources.GetObject("SearchBut.BackgroundImage"), System.Drawing.Image)
        Me.SearchBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBut.FlatAppearance.BorderSize = 0
        Me.SearchBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SearchBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.SearchBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBut.ForeColor = System.Drawing.Color.White
        Me.SearchBut.Location = New System.Drawing.Point(206, 270)
        Me.SearchBut.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SearchBut.Name = "SearchBut"
        Me.SearchBut.Size = New System.Drawing.Size(113, 29)
        Me.SearchBut.TabIndex = 13
        Me.SearchBut.Text = "Search"
        Me.SearchBut.UseVisualStyleBackColor = False
        '
        'ReadBut
        '
        Me.ReadBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ReadBut.BackgroundImage = CType(resources.GetObject("ReadBut.BackgroundImage"), System.Drawing.Image)
        Me.ReadBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ReadBut.Enabled = False
        Me.ReadBut.FlatAppearance.BorderSize = 0
        Me.ReadBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ReadBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ReadBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReadBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadBut.ForeColor = System.Drawing.Color.White
        Me.ReadBut.Location = New System.Drawing.Point(206, 335)
        Me.ReadBut.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ReadBut.Name = "ReadBut"
        Me.ReadBut.Size = New System.Drawing.Size(113, 29)
        Me.ReadBut.TabIndex = 14
        Me.ReadBut.Text = "Read"
        Me.ReadBut.UseVisualStyleBackColor = False
        '
        'WriteBut
        '
        Me.WriteBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.WriteBut.BackgroundImage = CType(resources.GetObject("WriteBut.BackgroundImage"), System.Drawing.Image)
        Me.WriteBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WriteBut.Enabled = False
        Me.WriteBut.FlatAppearance.BorderSize = 0
        Me.WriteBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.WriteBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.WriteBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WriteBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteBut.ForeColor = System.Drawing.Color.White
        Me.WriteBut.Location = New System.Drawing.Point(206, 381)
        Me.WriteBut.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.WriteBut.Name = "WriteBut"
        Me.WriteBut.Size = New System.Drawing.Size(113, 29)
        Me.WriteBut.TabIndex = 15
        Me.WriteBut.Text = "Write"
        Me.WriteBut.UseVisualStyleBackColor = False
        '
        'PhoneList
        '
        Me.PhoneList.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PhoneList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PhoneList.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneList.ForeColor = System.Drawing.Color.White
        Me.PhoneList.FormattingEnabled = True
        Me.PhoneList.ItemHeight = 15
        Me.PhoneList.Location = New System.Drawing.Point(402, 12)
        Me.PhoneList.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PhoneList.Name = "PhoneList"
        Me.PhoneList.Size = New System.Drawing.Size(159, 525)
        Me.PhoneList.TabIndex = 16
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateLabel.ForeColor = System.Drawing.Color.White
        Me.StateLabel.Location = New System.Drawing.Point(25, 527)
        Me.StateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(61, 15)
        Me.StateLabel.TabIndex = 17
        Me.StateLabel.Text = "Preparado"
        '
        'PBar
        '
        Me.PBar.Location = New System.Drawing.Point(28, 545)
        Me.PBar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PBar.Maximum = 330
        Me.PBar.Name = "PBar"
        Me.PBar.Size = New System.Drawing.Size(692, 10)
        Me.PBar.TabIndex = 18
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'Aut_Voz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.PBar)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.PhoneList)
        Me.Controls.Add(Me.WriteBut)
        Me.Controls.Add(Me.ReadBut)
        Me.Controls.Add(Me.SearchBut)
        Me.Controls.Add(Me.Del)
        Me.Controls.Add(Me.Anadir)
        Me.Controls.Add(Me.PhoneText)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.PNMacro)
        Me.Controls.Add(Me.MacroLabel)
        Me.Controls.Add(Me.ACKCheck)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Aut_Voz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ACKCheck As CustomCheckBox
    Friend WithEvents MacroLabel As Label
    Friend WithEvents PNMacro As ComboBox
    Friend WithEvents PhoneLabel As Label
    Friend WithEvents PhoneText As TextBox
    Friend WithEvents Anadir As Button
    Friend WithEvents Del As Button
    Friend WithEvents SearchBut As Button
    Friend WithEvents ReadBut As Button
    Friend WithEvents WriteBut As Button
    Friend WithEvents PhoneList As ListBox
    Friend WithEvents StateLabel As Label
    Friend WithEvents PBar As ProgressBar
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker

End Class
End Namespace
