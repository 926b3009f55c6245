Partial Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'HScrollBar23
        '
        Me.HScrollBar23.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar23.TabIndex = 27
        '
        'HScrollBar24
        '
        Me.HScrollBar24.Location = New System.Drawing.Point(29, 29)
        Me.HScrollBar24.Maximum = 109
        Me.HScrollBar24.Name = "HScrollBar24"
        Me.HScrollBar24.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar24.TabIndex = 26
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Silver
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(51, 16)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(94, 25)
        Me.Label136.TabIndex = 25
        Me.Label136.Text = "Output 2"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label137)
        Me.GroupBox8.Controls.Add(Me.Label138)
        Me.GroupBox8.Controls.Add(Me.Label139)
        Me.GroupBox8.Controls.Add(Me.Label140)
        Me.GroupBox8.Controls.Add(Me.Label141)
        Me.GroupBox8.Controls.Add(Me.Label142)
        Me.GroupBox8.Controls.Add(Me.Label143)
        Me.GroupBox8.Controls.Add(Me.Label144)
        Me.GroupBox8.Controls.Add(Me.Label145)
        Me.GroupBox8.Controls.Add(Me.Label146)
        Me.GroupBox8.Controls.Add(Me.Label147)
        Me.GroupBox8.Controls.Add(Me.Label148)
        Me.GroupBox8.Controls.Add(Me.Label149)
        Me.GroupBox8.Controls.Add(Me.Label150)
        Me.GroupBox8.Controls.Add(Me.Label151)
        Me.GroupBox8.Controls.Add(Me.Label152)
        Me.GroupBox8.Controls.Add(Me.HScrollBar25)
        Me.GroupBox8.Controls.Add(Me.HScrollBar26)
        Me.GroupBox8.Controls.Add(Me.HScrollBar27)
        Me.GroupBox8.Controls.Add(Me.HScrollBar28)
        Me.GroupBox8.Controls.Add(Me.HScrollBar29)
        Me.GroupBox8.Controls.Add(Me.HScrollBar30)
        Me.GroupBox8.Controls.Add(Me.HScrollBar31)
        Me.GroupBox8.Controls.Add(Me.HScrollBar32)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(213, 239)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Light Levels"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(6, 217)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(20, 13)
        Me.Label137.TabIndex = 47
        Me.Label137.Text = "S8"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 191)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(20, 13)
        Me.Label138.TabIndex = 46
        Me.Label138.Text = "S7"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(6, 163)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(20, 13)
        Me.Label139.TabIndex = 45
        Me.Label139.Text = "S6"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(6, 136)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(20, 13)
        Me.Label140.TabIndex = 44
        Me.Label140.Text = "S5"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(6, 109)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(20, 13)
        Me.Label141.TabIndex = 43
        Me.Label141.Text = "S4"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(6, 82)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(20, 13)
        Me.Label142.TabIndex = 42
        Me.Label142.Text = "S3"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(6, 55)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(20, 13)
        Me.Label143.TabIndex = 41
        Me.Label143.Text = "S2"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(6, 29)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(20, 13)
        Me.Label144.TabIndex = 10
        Me.Label144.Text = "S1"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(182, 218)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(25, 13)
        Me.Label145.TabIndex = 40
        Me.Label145.Text = "255"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(182, 191)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(25, 13)
        Me.Label146.TabIndex = 39
        Me.Label146.Text = "255"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(182, 164)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(25, 13)
        Me.Label147.TabIndex = 38
        Me.Label147.Text = "255"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(182, 137)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(25, 13)
        Me.Label148.TabIndex = 37
        Me.Label148.Text = "255"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(182, 110)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(25, 13)
        Me.Label149.TabIndex = 36
        Me.Label149.Text = "255"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(182, 83)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(25, 13)
        Me.Label150.TabIndex = 35
        Me.Label150.Text = "255"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(182, 56)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(25, 13)
        Me.Label151.TabIndex = 34
        Me.Label151.Text = "255"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(182, 29)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(25, 13)
        Me.Label152.TabIndex = 26
        Me.Label152.Text = "255"
        '
        'HScrollBar25
        '
        Me.HScrollBar25.Location = New System.Drawing.Point(29, 218)
        Me.HScrollBar25.Maximum = 109
        Me.HScrollBar25.Name = "HScrollBar25"
        Me.HScrollBar25.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar25.TabIndex = 33
        '
        'HScrollBar26
        '
        Me.HScrollBar26.Location = New System.Drawing.Point(29, 191)
        Me.HScrollBar26.Maximum = 109
        Me.HScrollBar26.Name = "HScrollBar26"
        Me.HScrollBar26.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar26.TabIndex = 32
        '
        'HScrollBar27
        '
        Me.HScrollBar27.Location = New System.Drawing.Point(29, 164)
        Me.HScrollBar27.Maximum = 109
        Me.HScrollBar27.Name = "HScrollBar27"
        Me.HScrollBar27.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar27.TabIndex = 31
        '
        'HScrollBar28
        '
        Me.HScrollBar28.Location = New System.Drawing.Point(29, 137)
        Me.HScrollBar28.Maximum = 109
        Me.HScrollBar28.Name = "HScrollBar28"
        Me.HScrollBar28.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar28.TabIndex = 30
        '
        'HScrollBar29
        '
        Me.HScrollBar29.Location = New System.Drawing.Point(29, 110)
        Me.HScrollBar29.Maximum = 109
        Me.HScrollBar29.Name = "HScrollBar29"
        Me.HScrollBar29.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar29.TabIndex = 29
        '
        'HScrollBar30
        '
        Me.HScrollBar30.Location = New System.Drawing.Point(29, 83)
        Me.HScrollBar30.Maximum = 109
        Me.HScrollBar30.Name = "HScrollBar30"
        Me.HScrollBar30.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar30.TabIndex = 28
        '
        'HScrollBar31
        '
        Me.HScrollBar31.Location = New System.Drawing.Point(29, 56)
        Me.HScrollBar31.Maximum = 109
        Me.HScrollBar31.Name = "HScrollBar31"
        Me.HScrollBar31.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar31.TabIndex = 27
        '
        'HScrollBar32
        '
        Me.HScrollBar32.Location = New System.Drawing.Point(29, 29)
        Me.HScrollBar32.Maximum = 109
        Me.HScrollBar32.Name = "HScrollBar32"
        Me.HScrollBar32.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar32.TabIndex = 26
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Silver
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(72, 16)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(94, 25)
        Me.Label153.TabIndex = 24
        Me.Label153.Text = "Output 1"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(931, 9)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(48, 13)
        Me.Label171.TabIndex = 4
        Me.Label171.Text = "DBI 01m"
        '
        'ControlPannel_01_01m
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbDMX)
        Me.Controls.Add(Me.rbMerlin)
        Me.Controls.Add(Me.rbQS200)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ControlPannel_01_01m"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.TabControl1.ResumeLayout(False)
        Me.Address.ResumeLayout(False)
        Me.Output3Address.ResumeLayout(False)
        Me.Output3Address.PerformLayout()
        Me.gbOutput3QS200.ResumeLayout(False)
        Me.gbOutput3QS200.PerformLayout()
        CType(Me.Output3QS200Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOutput3Merlin.ResumeLayout(False)
        Me.gbOutput3Merlin.PerformLayout()
        CType(Me.Output3Fade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output3Channel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output3Zone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Output4Address.ResumeLayout(False)
        Me.Output4Address.PerformLayout()
        Me.gbOutput4QS200.ResumeLayout(False)
        Me.gbOutput4QS200.PerformLayout()
        CType(Me.Output4QS200Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOutput4Merlin.ResumeLayout(False)
        Me.gbOutput4Merlin.PerformLayout()
        CType(Me.Output4Fade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output4Channel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output4Zone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Output2Address.ResumeLayout(False)
        Me.Output2Address.PerformLayout()
        Me.gbOutput2QS200.ResumeLayout(False)
        Me.gbOutput2QS200.PerformLayout()
        CType(Me.Output2QS200Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOutput2Merlin.ResumeLayout(False)
        Me.gbOutput2Merlin.PerformLayout()
        CType(Me.Output2Fade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output2Channel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output2Zone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Output1Address.ResumeLayout(False)
        Me.Output1Address.PerformLayout()
        Me.gbOutput1QS200.ResumeLayout(False)
        Me.gbOutput1QS200.PerformLayout()
        CType(Me.Output1QS200Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOutput1Merlin.ResumeLayout(False)
        Me.gbOutput1Merlin.PerformLayout()
        CType(Me.Output1Fade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output1Channel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Output1Zone, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.OP4_OutputSettings_Relay.ResumeLayout(False)
        Me.OP4_OutputSettings_Relay.PerformLayout()
        Me.OP4RelaySwitchingPoints.ResumeLayout(False)
        Me.OP4RelaySwitchingPoints.PerformLayout()
        Me.OP3_OutputSettings_Relay.ResumeLayout(False)
        Me.OP3_OutputSettings_Relay.PerformLayout()
        Me.OP3RelaySwitchingPoints.ResumeLayout(False)
        Me.OP3RelaySwitchingPoints.PerformLayout()
        Me.OP2_OutputSettings_Digital.ResumeLayout(False)
        Me.OP2_OutputSettings_Digital.PerformLayout()
        Me.OP3_OutputSettings_Digital.ResumeLayout(False)
        Me.OP3_OutputSettings_Digital.PerformLayout()
        Me.OP4_OutputSettings_Digital.ResumeLayout(False)
        Me.OP4_OutputSettings_Digital.PerformLayout()
        Me.OP1_OutputSettings_Relay.ResumeLayout(False)
        Me.OP1_OutputSettings_Relay.PerformLayout()
        Me.OP1RelaySwitchingPoints.ResumeLayout(False)
        Me.OP1RelaySwitchingPoints.PerformLayout()
        Me.OP1_OutputSettings_Digital.ResumeLayout(False)
        Me.OP1_OutputSettings_Digital.PerformLayout()
        Me.OP2_OutputSettings_Relay.ResumeLayout(False)
        Me.OP2_OutputSettings_Relay.PerformLayout()
        Me.OP2RelaySwitchingPoints.ResumeLayout(False)
        Me.OP2RelaySwitchingPoints.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.OP4LightLevels.ResumeLayout(False)
        Me.OP4LightLevels.PerformLayout()
        Me.gbOP4LightLevels.ResumeLayout(False)
        Me.gbOP4LightLevels.PerformLayout()
        Me.OP3LightLevels.ResumeLayout(False)
        Me.OP3LightLevels.PerformLayout()
        Me.gbOP3LightLevels.ResumeLayout(False)
        Me.gbOP3LightLevels.PerformLayout()
        Me.OP2LightLevels.ResumeLayout(False)
        Me.OP2LightLevels.PerformLayout()
        Me.gbOP2LightLevels.ResumeLayout(False)
        Me.gbOP2LightLevels.PerformLayout()
        Me.OP1LightLevels.ResumeLayout(False)
        Me.OP1LightLevels.PerformLayout()
        Me.gbOP1LightLevels.ResumeLayout(False)
        Me.gbOP1LightLevels.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.gb_OP4_MinMax.ResumeLayout(False)
        Me.gb_OP4_MinMax.PerformLayout()
        Me.pan_DimRange_4.ResumeLayout(False)
        Me.pan_DimRange_4.PerformLayout()
        Me.gb_OP3_MinMax.ResumeLayout(False)
        Me.gb_OP3_MinMax.PerformLayout()
        Me.pan_DimRange_3.ResumeLayout(False)
        Me.pan_DimRange_3.PerformLayout()
        Me.gb_OP2_MinMax.ResumeLayout(False)
        Me.gb_OP2_MinMax.PerformLayout()
        Me.pan_DimRange_2.ResumeLayout(False)
        Me.pan_DimRange_2.PerformLayout()
        Me.gb_OP1_MinMax.ResumeLayout(False)
        Me.gb_OP1_MinMax.PerformLayout()
        Me.pan_DimRange_1.ResumeLayout(False)
        Me.pan_DimRange_1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
