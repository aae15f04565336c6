Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        Me._Label_VO_Name_0.Size = New System.Drawing.Size(32, 15)
        Me._Label_VO_Name_0.TabIndex = 25
        Me._Label_VO_Name_0.Text = "VO0:"
        Me._Label_VO_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelNavegacionTReal
        '
        Me.PanelNavegacionTReal.AutoSize = True
        Me.PanelNavegacionTReal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelNavegacionTReal.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.PanelNavegacionTReal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelNavegacionTReal.Controls.Add(Me.BtnGeneral)
        Me.PanelNavegacionTReal.Controls.Add(Me.BtnExpansiones)
        Me.PanelNavegacionTReal.Controls.Add(Me.BtnExpansiones2)
        Me.PanelNavegacionTReal.Controls.Add(Me.BtnMODBUS)
        Me.PanelNavegacionTReal.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PanelNavegacionTReal.Location = New System.Drawing.Point(1096, 281)
        Me.PanelNavegacionTReal.Name = "PanelNavegacionTReal"
        Me.PanelNavegacionTReal.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelNavegacionTReal.Size = New System.Drawing.Size(101, 206)
        Me.PanelNavegacionTReal.TabIndex = 92
        '
        'BtnGeneral
        '
        Me.BtnGeneral.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnGeneral.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnGeneral.BackgroundImage = CType(resources.GetObject("BtnGeneral.BackgroundImage"), System.Drawing.Image)
        Me.BtnGeneral.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGeneral.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BtnGeneral.FlatAppearance.BorderSize = 0
        Me.BtnGeneral.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnGeneral.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGeneral.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGeneral.ForeColor = System.Drawing.Color.White
        Me.BtnGeneral.Location = New System.Drawing.Point(3, 3)
        Me.BtnGeneral.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnGeneral.MinimumSize = New System.Drawing.Size(0, 20)
        Me.BtnGeneral.Name = "BtnGeneral"
        Me.BtnGeneral.Size = New System.Drawing.Size(95, 50)
        Me.BtnGeneral.TabIndex = 85
        Me.BtnGeneral.Text = "Matemáticos / Flags"
        Me.BtnGeneral.UseVisualStyleBackColor = False
        '
        'BtnExpansiones
        '
        Me.BtnExpansiones.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnExpansiones.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnExpansiones.BackgroundImage = CType(resources.GetObject("BtnExpansiones.BackgroundImage"), System.Drawing.Image)
        Me.BtnExpansiones.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExpansiones.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BtnExpansiones.FlatAppearance.BorderSize = 0
        Me.BtnExpansiones.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnExpansiones.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnExpansiones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExpansiones.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExpansiones.ForeColor = System.Drawing.Color.White
        Me.BtnExpansiones.Location = New System.Drawing.Point(3, 53)
        Me.BtnExpansiones.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnExpansiones.MinimumSize = New System.Drawing.Size(0, 20)
        Me.BtnExpansiones.Name = "BtnExpansiones"
        Me.BtnExpansiones.Size = New System.Drawing.Size(95, 50)
        Me.BtnExpansiones.TabIndex = 89
        Me.BtnExpansiones.Text = "Expansiones"
        Me.BtnExpansiones.UseVisualStyleBackColor = False
        '
        'BtnExpansiones2
        '
        Me.BtnExpansiones2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnExpansiones2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnExpansiones2.BackgroundImage = CType(resources.GetObject("BtnExpansiones2.BackgroundImage"), System.Drawing.Image)
        Me.BtnExpansiones2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExpansiones2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BtnExpansiones2.FlatAppearance.BorderSize = 0
        Me.BtnExpansiones2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnExpansiones2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnExpansiones2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExpansiones2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExpansiones2.ForeColor = System.Drawing.Color.White
        Me.BtnExpansiones2.Location = New System.Drawing.Point(3, 103)
        Me.BtnExpansiones2.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnExpansiones2.MinimumSize = New System.Drawing.Size(0, 20)
        Me.BtnExpansiones2.Name = "BtnExpansiones2"
        Me.BtnExpansiones2.Size = New System.Drawing.Size(95, 50)
        Me.BtnExpansiones2.TabIndex = 90
        Me.BtnExpansiones2.Text = "Expansiones"
        Me.BtnExpansiones2.UseVisualStyleBackColor = False
        '
        'BtnMODBUS
        '
        Me.BtnMODBUS.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnMODBUS.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BtnMODBUS.BackgroundImage = CType(resources.GetObject("BtnMODBUS.BackgroundImage"), System.Drawing.Image)
        Me.BtnMODBUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMODBUS.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.BtnMODBUS.FlatAppearance.BorderSize = 0
        Me.BtnMODBUS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnMODBUS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BtnMODBUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMODBUS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMODBUS.ForeColor = System.Drawing.Color.White
        Me.BtnMODBUS.Location = New System.Drawing.Point(3, 153)
        Me.BtnMODBUS.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMODBUS.MinimumSize = New System.Drawing.Size(0, 20)
        Me.BtnMODBUS.Name = "BtnMODBUS"
        Me.BtnMODBUS.Size = New System.Drawing.Size(95, 50)
        Me.BtnMODBUS.TabIndex = 91
        Me.BtnMODBUS.Text = "MODBUS"
        Me.BtnMODBUS.UseVisualStyleBackColor = False
        Me.BtnMODBUS.Visible = False
        '
        'GroupBoxInfoNoCon
        '
        Me.GroupBoxInfoNoCon.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxInfoNoCon.BackgroundImage = CType(resources.GetObject("GroupBoxInfoNoCon.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxInfoNoCon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxInfoNoCon.Controls.Add(Me.LabelOperNoCon)
        Me.GroupBoxInfoNoCon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxInfoNoCon.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInfoNoCon.ForeColor = System.Drawing.Color.White
        Me.GroupBoxInfoNoCon.Location = New System.Drawing.Point(852, 1)
        Me.GroupBoxInfoNoCon.Name = "GroupBoxInfoNoCon"
        Me.GroupBoxInfoNoCon.Size = New System.Drawing.Size(340, 165)
        Me.GroupBoxInfoNoCon.TabIndex = 134
        Me.GroupBoxInfoNoCon.TabStop = False
        Me.GroupBoxInfoNoCon.Text = "Informacion del dispositivo"
        '
        'LabelOperNoCon
        '
        Me.LabelOperNoCon.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOperNoCon.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOperNoCon.Location = New System.Drawing.Point(85, 16)
        Me.LabelOperNoCon.Name = "LabelOperNoCon"
        Me.LabelOperNoCon.Size = New System.Drawing.Size(160, 17)
        Me.LabelOperNoCon.TabIndex = 66
        Me.LabelOperNoCon.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_Real
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FrameVO)
        Me.Controls.Add(Me.FrameOWInputs)
        Me.Controls.Add(Me.FrameAnalogInputs)
        Me.Controls.Add(Me.PanelNavegacionTReal)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.FrameDigitalOutputs)
        Me.Controls.Add(Me.FrameFlowTotalInputs)
        Me.Controls.Add(Me.FrameDigitalInputs)
        Me.Controls.Add(Me.PatronLedApagado)
        Me.Controls.Add(Me.PatronLedEncendido)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PatronBarraGSMEncendidaRojo)
        Me.Controls.Add(Me.PatronBarraGSMEncendida)
        Me.Controls.Add(Me.PatronBarraGSMApagada)
        Me.Controls.Add(Me.PatronBarraGSMEncendidaAmarillo)
        Me.Controls.Add(Me.GroupBoxInfo)
        Me.Controls.Add(Me.GroupBoxInfoNoCon)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "T_Real"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TReal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.FrameExpansiones.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.FrameExpansiones2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.FrameModbus.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.FrameFlags.ResumeLayout(False)
        Me.FrameRMat.ResumeLayout(False)
        Me.FrameCMat.ResumeLayout(False)
        Me.FrameDigitalOutputs.ResumeLayout(False)
        Me.FrameDigitalOutputs.PerformLayout()
        Me.FrameFlowTotalInputs.ResumeLayout(False)
        Me.FrameOWInputs.ResumeLayout(False)
        Me.FrameAnalogInputs.ResumeLayout(False)
        Me.FrameDigitalInputs.ResumeLayout(False)
        Me.FrameDigitalInputs.PerformLayout()
        Me.GroupBoxInfo.ResumeLayout(False)
        Me.GroupBoxInfo.PerformLayout()
        CType(Me.ImagenWifi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenWifi0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaAgotada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaRojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaVerde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaNaranja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenGSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenBateriaBlanco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameVO.ResumeLayout(False)
        Me.FrameVO.PerformLayout()
        Me.PanelNavegacionTReal.ResumeLayout(False)
        Me.GroupBoxInfoNoCon.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
