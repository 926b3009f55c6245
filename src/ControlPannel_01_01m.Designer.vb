Partial Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'chkSequential
        '
        Me.chkSequential.Text = "Use Sequential Addressing"
        Me.chkSequential.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Address"
        '
        'Output1QS200Address
        '
        Me.Output1QS200Address.Location = New System.Drawing.Point(83, 63)
        Me.Output1QS200Address.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Output1QS200Address.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output1QS200Address.Name = "Output1QS200Address"
        Me.Output1QS200Address.Size = New System.Drawing.Size(47, 20)
        Me.Output1QS200Address.TabIndex = 31
        Me.Output1QS200Address.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk_DisableOuput_1
        '
        Me.chk_DisableOuput_1.AutoSize = True
        Me.chk_DisableOuput_1.Location = New System.Drawing.Point(7, 51)
        Me.chk_DisableOuput_1.Name = "chk_DisableOuput_1"
        Me.chk_DisableOuput_1.Size = New System.Drawing.Size(96, 17)
        Me.chk_DisableOuput_1.TabIndex = 27
        Me.chk_DisableOuput_1.Text = "Disable Output"
        Me.chk_DisableOuput_1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(72, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(94, 25)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Output 1"
        '
        'gbOutput1Merlin
        '
        Me.gbOutput1Merlin.Controls.Add(Me.Output1Master)
        Me.gbOutput1Merlin.Controls.Add(Me.Label7)
        Me.gbOutput1Merlin.Controls.Add(Me.Output1Fade)
        Me.gbOutput1Merlin.Controls.Add(Me.Label6)
        Me.gbOutput1Merlin.Controls.Add(Me.Output1Channel)
        Me.gbOutput1Merlin.Controls.Add(Me.Label2)
        Me.gbOutput1Merlin.Controls.Add(Me.Output1Zone)
        Me.gbOutput1Merlin.ForeColor = System.Drawing.Color.Black
        Me.gbOutput1Merlin.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput1Merlin.Name = "gbOutput1Merlin"
        Me.gbOutput1Merlin.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput1Merlin.TabIndex = 0
        Me.gbOutput1Merlin.TabStop = False
        Me.gbOutput1Merlin.Text = "Merlin Address"
        '
        'Output1Master
        '
        Me.Output1Master.AutoSize = True
        Me.Output1Master.Location = New System.Drawing.Point(22, 169)
        Me.Output1Master.Name = "Output1Master"
        Me.Output1Master.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Output1Master.Size = New System.Drawing.Size(100, 17)
        Me.Output1Master.TabIndex = 26
        Me.Output1Master.Text = "Master Channel"
        Me.Output1Master.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Fade rate"
        '
        'Output1Fade
        '
        Me.Output1Fade.Location = New System.Drawing.Point(83, 118)
        Me.Output1Fade.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Output1Fade.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output1Fade.Name = "Output1Fade"
        Me.Output1Fade.Size = New System.Drawing.Size(47, 20)
        Me.Output1Fade.TabIndex = 29
        Me.Output1Fade.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Channel"
        '
        'Output1Channel
        '
        Me.Output1Channel.Location = New System.Drawing.Point(83, 71)
        Me.Output1Channel.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output1Channel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output1Channel.Name = "Output1Channel"
        Me.Output1Channel.Size = New System.Drawing.Size(47, 20)
        Me.Output1Channel.TabIndex = 27
        Me.Output1Channel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Zone"
        '
        'Output1Zone
        '
        Me.Output1Zone.Location = New System.Drawing.Point(83, 24)
        Me.Output1Zone.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output1Zone.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output1Zone.Name = "Output1Zone"
        Me.Output1Zone.Size = New System.Drawing.Size(47, 20)
        Me.Output1Zone.TabIndex = 0
        Me.Output1Zone.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.OP4_OutputSettings_Relay)
        Me.TabPage2.Controls.Add(Me.OP3_OutputSettings_Relay)
        Me.TabPage2.Controls.Add(Me.OP2_OutputSettings_Digital)
        Me.TabPage2.Controls.Add(Me.OP3_OutputSettings_Digital)
        Me.TabPage2.Controls.Add(Me.OP4_OutputSettings_Digital)
        Me.TabPage2.Controls.Add(Me.OP1_OutputSettings_Relay)
        Me.TabPage2.Controls.Add(Me.OP1_OutputSettings_Digital)
        Me.TabPage2.Controls.Add(Me.OP2_OutputSettings_Relay)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(968, 310)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Output Settings"
        '
        'OP4_OutputSettings_Relay
        '
        Me.OP4_OutputSettings_Relay.Controls.Add(Me.OP4RelaySwitchingPoints)
        Me.OP4_OutputSettings_Relay.Controls.Add(Me.rbOP4Relay)
        Me.OP4_OutputSettings_Relay.Controls.Add(Me.Label23)
        Me.OP4_OutputSettings_Relay.Controls.Add(Me.rbOP41To10)
        Me.OP4_OutputSettings_Relay.Location = New System.Drawing.Point(736, 6)
        Me.OP4_OutputSettings_Relay.Name = "OP4_OutputSettings_Relay"
        Me.OP4_OutputSettings_Relay.Size = New System.Drawing.Size(225, 298)
        Me.OP4_OutputSettings_Relay.TabIndex = 3
        Me.OP4_OutputSettings_Relay.TabStop = False
        '
        'OP4RelaySwitchingPoints
        '
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.Label41)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.lblOP4RelayOnLevel)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.lblOP4RelayOffLevel)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.Label42)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.Label43)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.Label44)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.Label45)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.vsbOP4RelayOffLevel)
        Me.OP4RelaySwitchingPoints.Controls.Add(Me.vsbOP4RelayOnLevel)
        Me.OP4RelaySwitchingPoints.ForeColor = System.Drawing.Color.Black
        Me.OP4RelaySwitchingPoints.Location = New System.Drawing.Point(6, 70)
        Me.OP4RelaySwitchingPoints.Name = "OP4RelaySwitchingPoints"
        Me.OP4RelaySwitchingPoints.Size = New System.Drawing.Size(211, 222)
        Me.OP4RelaySwitchingPoints.TabIndex = 36
        Me.OP4RelaySwitchingPoints.TabStop = False
        Me.OP4RelaySwitchingPoints.Text = "Switching Levels"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(85, 115)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(39, 13)
        Me.Label41.TabIndex = 34
        Me.Label41.Text = "- 50% -"
        '
        'lblOP4RelayOnLevel
        '
        Me.lblOP4RelayOnLevel.Location = New System.Drawing.Point(34, 199)
        Me.lblOP4RelayOnLevel.Name = "lblOP4RelayOnLevel"
        Me.lblOP4RelayOnLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP4RelayOnLevel.TabIndex = 40
        Me.lblOP4RelayOnLevel.Text = "100"
        Me.lblOP4RelayOnLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOP4RelayOffLevel
        '
        Me.lblOP4RelayOffLevel.Location = New System.Drawing.Point(140, 199)
        Me.lblOP4RelayOffLevel.Name = "lblOP4RelayOffLevel"
        Me.lblOP4RelayOffLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP4RelayOffLevel.TabIndex = 39
        Me.lblOP4RelayOffLevel.Text = "100"
        Me.lblOP4RelayOffLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(88, 185)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(33, 13)
        Me.Label42.TabIndex = 33
        Me.Label42.Text = "- 0% -"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(82, 45)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 30
        Me.Label43.Text = "- 100% -"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(129, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(57, 13)
        Me.Label44.TabIndex = 32
        Me.Label44.Text = "Relay OFF"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(25, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 13)
        Me.Label45.TabIndex = 30
        Me.Label45.Text = "Relay ON"
        '
        'vsbOP4RelayOffLevel
        '
        Me.vsbOP4RelayOffLevel.Location = New System.Drawing.Point(150, 45)
        Me.vsbOP4RelayOffLevel.Maximum = 108
        Me.vsbOP4RelayOffLevel.Minimum = 1
        Me.vsbOP4RelayOffLevel.Name = "vsbOP4RelayOffLevel"
        Me.vsbOP4RelayOffLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP4RelayOffLevel.TabIndex = 31
        Me.vsbOP4RelayOffLevel.Value = 1
        '
        'vsbOP4RelayOnLevel
        '
        Me.vsbOP4RelayOnLevel.Location = New System.Drawing.Point(44, 45)
        Me.vsbOP4RelayOnLevel.Maximum = 108
        Me.vsbOP4RelayOnLevel.Minimum = 1
        Me.vsbOP4RelayOnLevel.Name = "vsbOP4RelayOnLevel"
        Me.vsbOP4RelayOnLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP4RelayOnLevel.TabIndex = 30
        Me.vsbOP4RelayOnLevel.Value = 1
        '
        'rbOP4Relay
        '
        Me.rbOP4Relay.AutoSize = True
        Me.rbOP4Relay.Location = New System.Drawing.Point(119, 44)
        Me.rbOP4Relay.Name = "rbOP4Relay"
        Me.rbOP4Relay.Size = New System.Drawing.Size(52, 17)
        Me.rbOP4Relay.TabIndex = 33
        Me.rbOP4Relay.TabStop = True
        Me.rbOP4Relay.Text = "Relay"
        Me.rbOP4Relay.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(57, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(94, 25)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "Output 4"
        '
        'rbOP41To10
        '
        Me.rbOP41To10.AutoSize = True
        Me.rbOP41To10.Location = New System.Drawing.Point(16, 44)
        Me.rbOP41To10.Name = "rbOP41To10"
        Me.rbOP41To10.Size = New System.Drawing.Size(93, 17)
        Me.rbOP41To10.TabIndex = 32
        Me.rbOP41To10.TabStop = True
        Me.rbOP41To10.Text = "1-10 Controller"
        Me.rbOP41To10.UseVisualStyleBackColor = True
        '
        'OP3_OutputSettings_Relay
        '
        Me.OP3_OutputSettings_Relay.Controls.Add(Me.OP3RelaySwitchingPoints)
        Me.OP3_OutputSettings_Relay.Controls.Add(Me.rbOP3Relay)
        Me.OP3_OutputSettings_Relay.Controls.Add(Me.Label28)
        Me.OP3_OutputSettings_Relay.Controls.Add(Me.rbOP31To10)
        Me.OP3_OutputSettings_Relay.Location = New System.Drawing.Point(493, 6)
        Me.OP3_OutputSettings_Relay.Name = "OP3_OutputSettings_Relay"
        Me.OP3_OutputSettings_Relay.Size = New System.Drawing.Size(225, 298)
        Me.OP3_OutputSettings_Relay.TabIndex = 5
        Me.OP3_OutputSettings_Relay.TabStop = False
        '
        'OP3RelaySwitchingPoints
        '
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.lblOP3RelayOffLevel)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.lblOP3RelayOnLevel)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.Label35)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.Label36)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.Label37)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.Label39)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.Label40)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.vsbOP3RelayOffLevel)
        Me.OP3RelaySwitchingPoints.Controls.Add(Me.vsbOP3RelayOnLevel)
        Me.OP3RelaySwitchingPoints.ForeColor = System.Drawing.Color.Black
        Me.OP3RelaySwitchingPoints.Location = New System.Drawing.Point(6, 70)
        Me.OP3RelaySwitchingPoints.Name = "OP3RelaySwitchingPoints"
        Me.OP3RelaySwitchingPoints.Size = New System.Drawing.Size(211, 222)
        Me.OP3RelaySwitchingPoints.TabIndex = 36
        Me.OP3RelaySwitchingPoints.TabStop = False
        Me.OP3RelaySwitchingPoints.Text = "Switching Levels"
        '
        'lblOP3RelayOffLevel
        '
        Me.lblOP3RelayOffLevel.Location = New System.Drawing.Point(140, 199)
        Me.lblOP3RelayOffLevel.Name = "lblOP3RelayOffLevel"
        Me.lblOP3RelayOffLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP3RelayOffLevel.TabIndex = 38
        Me.lblOP3RelayOffLevel.Text = "100"
        Me.lblOP3RelayOffLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOP3RelayOnLevel
        '
        Me.lblOP3RelayOnLevel.Location = New System.Drawing.Point(34, 199)
        Me.lblOP3RelayOnLevel.Name = "lblOP3RelayOnLevel"
        Me.lblOP3RelayOnLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP3RelayOnLevel.TabIndex = 41
        Me.lblOP3RelayOnLevel.Text = "100"
        Me.lblOP3RelayOnLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(85, 115)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(39, 13)
        Me.Label35.TabIndex = 34
        Me.Label35.Text = "- 50% -"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(88, 185)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 13)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "- 0% -"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(82, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "- 100% -"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(129, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 13)
        Me.Label39.TabIndex = 32
        Me.Label39.Text = "Relay OFF"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(25, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 13)
        Me.Label40.TabIndex = 30
        Me.Label40.Text = "Relay ON"
        '
        'vsbOP3RelayOffLevel
        '
        Me.vsbOP3RelayOffLevel.Location = New System.Drawing.Point(150, 45)
        Me.vsbOP3RelayOffLevel.Maximum = 108
        Me.vsbOP3RelayOffLevel.Minimum = 1
        Me.vsbOP3RelayOffLevel.Name = "vsbOP3RelayOffLevel"
        Me.vsbOP3RelayOffLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP3RelayOffLevel.TabIndex = 31
        Me.vsbOP3RelayOffLevel.Value = 1
        '
        'vsbOP3RelayOnLevel
        '
        Me.vsbOP3RelayOnLevel.Location = New System.Drawing.Point(44, 45)
        Me.vsbOP3RelayOnLevel.Maximum = 108
        Me.vsbOP3RelayOnLevel.Minimum = 1
        Me.vsbOP3RelayOnLevel.Name = "vsbOP3RelayOnLevel"
        Me.vsbOP3RelayOnLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP3RelayOnLevel.TabIndex = 30
        Me.vsbOP3RelayOnLevel.Value = 1
        '
        'rbOP3Relay
        '
        Me.rbOP3Relay.AutoSize = True
        Me.rbOP3Relay.Location = New System.Drawing.Point(119, 44)
        Me.rbOP3Relay.Name = "rbOP3Relay"
        Me.rbOP3Relay.Size = New System.Drawing.Size(52, 17)
        Me.rbOP3Relay.TabIndex = 31
        Me.rbOP3Relay.TabStop = True
        Me.rbOP3Relay.Text = "Relay"
        Me.rbOP3Relay.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Silver
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(60, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(94, 25)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Output 3"
        '
        'rbOP31To10
        '
        Me.rbOP31To10.AutoSize = True
        Me.rbOP31To10.Location = New System.Drawing.Point(16, 44)
        Me.rbOP31To10.Name = "rbOP31To10"
        Me.rbOP31To10.Size = New System.Drawing.Size(93, 17)
        Me.rbOP31To10.TabIndex = 30
        Me.rbOP31To10.TabStop = True
        Me.rbOP31To10.Text = "1-10 Controller"
        Me.rbOP31To10.UseVisualStyleBackColor = True
        '
        'OP2_OutputSettings_Digital
        '
        Me.OP2_OutputSettings_Digital.Controls.Add(Me.rbOP2_DALI)
        Me.OP2_OutputSettings_Digital.Controls.Add(Me.rbOP2_DSI)
        Me.OP2_OutputSettings_Digital.Controls.Add(Me.Label65)
        Me.OP2_OutputSettings_Digital.Location = New System.Drawing.Point(250, 6)
        Me.OP2_OutputSettings_Digital.Name = "OP2_OutputSettings_Digital"
        Me.OP2_OutputSettings_Digital.Size = New System.Drawing.Size(225, 298)
        Me.OP2_OutputSettings_Digital.TabIndex = 34
        Me.OP2_OutputSettings_Digital.TabStop = False
        '
        'rbOP2_DALI
        '
        Me.rbOP2_DALI.AutoSize = True
        Me.rbOP2_DALI.Location = New System.Drawing.Point(40, 180)
        Me.rbOP2_DALI.Name = "rbOP2_DALI"
        Me.rbOP2_DALI.Size = New System.Drawing.Size(49, 17)
        Me.rbOP2_DALI.TabIndex = 28
        Me.rbOP2_DALI.TabStop = True
        Me.rbOP2_DALI.Text = "DALI"
        Me.rbOP2_DALI.UseVisualStyleBackColor = True
        '
        'rbOP2_DSI
        '
        Me.rbOP2_DSI.AutoSize = True
        Me.rbOP2_DSI.Location = New System.Drawing.Point(40, 140)
        Me.rbOP2_DSI.Name = "rbOP2_DSI"
        Me.rbOP2_DSI.Size = New System.Drawing.Size(43, 17)
        Me.rbOP2_DSI.TabIndex = 27
        Me.rbOP2_DSI.TabStop = True
        Me.rbOP2_DSI.Text = "DSI"
        Me.rbOP2_DSI.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Silver
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(72, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(94, 25)
        Me.Label65.TabIndex = 24
        Me.Label65.Text = "Output 2"
        '
        'OP3_OutputSettings_Digital
        '
        Me.OP3_OutputSettings_Digital.Controls.Add(Me.rbOP3_DALI)
        Me.OP3_OutputSettings_Digital.Controls.Add(Me.Label66)
        Me.OP3_OutputSettings_Digital.Controls.Add(Me.rbOP3_DSI)
        Me.OP3_OutputSettings_Digital.Location = New System.Drawing.Point(493, 6)
        Me.OP3_OutputSettings_Digital.Name = "OP3_OutputSettings_Digital"
        Me.OP3_OutputSettings_Digital.Size = New System.Drawing.Size(225, 298)
        Me.OP3_OutputSettings_Digital.TabIndex = 34
        Me.OP3_OutputSettings_Digital.TabStop = False
        '
        'rbOP3_DALI
        '
        Me.rbOP3_DALI.AutoSize = True
        Me.rbOP3_DALI.Location = New System.Drawing.Point(40, 180)
        Me.rbOP3_DALI.Name = "rbOP3_DALI"
        Me.rbOP3_DALI.Size = New System.Drawing.Size(49, 17)
        Me.rbOP3_DALI.TabIndex = 30
        Me.rbOP3_DALI.TabStop = True
        Me.rbOP3_DALI.Text = "DALI"
        Me.rbOP3_DALI.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Silver
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(72, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(94, 25)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "Output 3"
        '
        'rbOP3_DSI
        '
        Me.rbOP3_DSI.AutoSize = True
        Me.rbOP3_DSI.Location = New System.Drawing.Point(40, 140)
        Me.rbOP3_DSI.Name = "rbOP3_DSI"
        Me.rbOP3_DSI.Size = New System.Drawing.Size(43, 17)
        Me.rbOP3_DSI.TabIndex = 29
        Me.rbOP3_DSI.TabStop = True
        Me.rbOP3_DSI.Text = "DSI"
        Me.rbOP3_DSI.UseVisualStyleBackColor = True
        '
        'OP4_OutputSettings_Digital
        '
        Me.OP4_OutputSettings_Digital.Controls.Add(Me.rbOP4_DALI)
        Me.OP4_OutputSettings_Digital.Controls.Add(Me.Label67)
        Me.OP4_OutputSettings_Digital.Controls.Add(Me.rbOP4_DSI)
        Me.OP4_OutputSettings_Digital.Location = New System.Drawing.Point(736, 6)
        Me.OP4_OutputSettings_Digital.Name = "OP4_OutputSettings_Digital"
        Me.OP4_OutputSettings_Digital.Size = New System.Drawing.Size(225, 298)
        Me.OP4_OutputSettings_Digital.TabIndex = 34
        Me.OP4_OutputSettings_Digital.TabStop = False
        '
        'rbOP4_DALI
        '
        Me.rbOP4_DALI.AutoSize = True
        Me.rbOP4_DALI.Location = New System.Drawing.Point(40, 180)
        Me.rbOP4_DALI.Name = "rbOP4_DALI"
        Me.rbOP4_DALI.Size = New System.Drawing.Size(49, 17)
        Me.rbOP4_DALI.TabIndex = 32
        Me.rbOP4_DALI.TabStop = True
        Me.rbOP4_DALI.Text = "DALI"
        Me.rbOP4_DALI.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Silver
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(72, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(94, 25)
        Me.Label67.TabIndex = 24
        Me.Label67.Text = "Output 4"
        '
        'rbOP4_DSI
        '
        Me.rbOP4_DSI.AutoSize = True
        Me.rbOP4_DSI.Location = New System.Drawing.Point(40, 140)
        Me.rbOP4_DSI.Name = "rbOP4_DSI"
        Me.rbOP4_DSI.Size = New System.Drawing.Size(43, 17)
        Me.rbOP4_DSI.TabIndex = 31
        Me.rbOP4_DSI.TabStop = True
        Me.rbOP4_DSI.Text = "DSI"
        Me.rbOP4_DSI.UseVisualStyleBackColor = True
        '
        'OP1_OutputSettings_Relay
        '
        Me.OP1_OutputSettings_Relay.Controls.Add(Me.rbOP1Relay)
        Me.OP1_OutputSettings_Relay.Controls.Add(Me.rbOP11To10)
        Me.OP1_OutputSettings_Relay.Controls.Add(Me.Label38)
        Me.OP1_OutputSettings_Relay.Controls.Add(Me.OP1RelaySwitchingPoints)
        Me.OP1_OutputSettings_Relay.Location = New System.Drawing.Point(7, 6)
        Me.OP1_OutputSettings_Relay.Name = "OP1_OutputSettings_Relay"
        Me.OP1_OutputSettings_Relay.Size = New System.Drawing.Size(225, 298)
        Me.OP1_OutputSettings_Relay.TabIndex = 2
        Me.OP1_OutputSettings_Relay.TabStop = False
        '
        'rbOP1Relay
        '
        Me.rbOP1Relay.AutoSize = True
        Me.rbOP1Relay.Location = New System.Drawing.Point(119, 44)
        Me.rbOP1Relay.Name = "rbOP1Relay"
        Me.rbOP1Relay.Size = New System.Drawing.Size(52, 17)
        Me.rbOP1Relay.TabIndex = 27
        Me.rbOP1Relay.TabStop = True
        Me.rbOP1Relay.Text = "Relay"
        Me.rbOP1Relay.UseVisualStyleBackColor = True
        '
        'rbOP11To10
        '
        Me.rbOP11To10.AutoSize = True
        Me.rbOP11To10.Location = New System.Drawing.Point(16, 44)
        Me.rbOP11To10.Name = "rbOP11To10"
        Me.rbOP11To10.Size = New System.Drawing.Size(93, 17)
        Me.rbOP11To10.TabIndex = 26
        Me.rbOP11To10.TabStop = True
        Me.rbOP11To10.Text = "1-10 Controller"
        Me.rbOP11To10.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Silver
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(72, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(94, 25)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "Output 1"
        '
        'OP1RelaySwitchingPoints
        '
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.lblOP1RelayOffLevel)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.Label27)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.Label26)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.Label25)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.Label24)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.Label22)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.vsbOP1RelayOffLevel)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.vsbOP1RelayOnLevel)
        Me.OP1RelaySwitchingPoints.Controls.Add(Me.lblOP1RelayOnLevel)
        Me.OP1RelaySwitchingPoints.ForeColor = System.Drawing.Color.Black
        Me.OP1RelaySwitchingPoints.Location = New System.Drawing.Point(6, 70)
        Me.OP1RelaySwitchingPoints.Name = "OP1RelaySwitchingPoints"
        Me.OP1RelaySwitchingPoints.Size = New System.Drawing.Size(211, 222)
        Me.OP1RelaySwitchingPoints.TabIndex = 32
        Me.OP1RelaySwitchingPoints.TabStop = False
        Me.OP1RelaySwitchingPoints.Text = "Switching Levels"
        '
        'lblOP1RelayOffLevel
        '
        Me.lblOP1RelayOffLevel.Location = New System.Drawing.Point(140, 199)
        Me.lblOP1RelayOffLevel.Name = "lblOP1RelayOffLevel"
        Me.lblOP1RelayOffLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP1RelayOffLevel.TabIndex = 44
        Me.lblOP1RelayOffLevel.Text = "100"
        Me.lblOP1RelayOffLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(85, 115)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(39, 13)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "- 50% -"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(88, 185)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 13)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "- 0% -"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(82, 45)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "- 100% -"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(129, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Relay OFF"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Relay ON"
        '
        'vsbOP1RelayOffLevel
        '
        Me.vsbOP1RelayOffLevel.Location = New System.Drawing.Point(150, 45)
        Me.vsbOP1RelayOffLevel.Maximum = 108
        Me.vsbOP1RelayOffLevel.Minimum = 1
        Me.vsbOP1RelayOffLevel.Name = "vsbOP1RelayOffLevel"
        Me.vsbOP1RelayOffLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP1RelayOffLevel.TabIndex = 31
        Me.vsbOP1RelayOffLevel.Value = 1
        '
        'vsbOP1RelayOnLevel
        '
        Me.vsbOP1RelayOnLevel.Location = New System.Drawing.Point(44, 45)
        Me.vsbOP1RelayOnLevel.Maximum = 108
        Me.vsbOP1RelayOnLevel.Minimum = 1
        Me.vsbOP1RelayOnLevel.Name = "vsbOP1RelayOnLevel"
        Me.vsbOP1RelayOnLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP1RelayOnLevel.TabIndex = 30
        Me.vsbOP1RelayOnLevel.Value = 1
        '
        'lblOP1RelayOnLevel
        '
        Me.lblOP1RelayOnLevel.Location = New System.Drawing.Point(34, 199)
        Me.lblOP1RelayOnLevel.Name = "lblOP1RelayOnLevel"
        Me.lblOP1RelayOnLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP1RelayOnLevel.TabIndex = 37
        Me.lblOP1RelayOnLevel.Text = "100"
        Me.lblOP1RelayOnLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OP1_OutputSettings_Digital
        '
        Me.OP1_OutputSettings_Digital.Controls.Add(Me.rbOP1_DALI)
        Me.OP1_OutputSettings_Digital.Controls.Add(Me.rbOP1_DSI)
        Me.OP1_OutputSettings_Digital.Controls.Add(Me.Label71)
        Me.OP1_OutputSettings_Digital.Location = New System.Drawing.Point(7, 6)
        Me.OP1_OutputSettings_Digital.Name = "OP1_OutputSettings_Digital"
        Me.OP1_OutputSettings_Digital.Size = New System.Drawing.Size(225, 298)
        Me.OP1_OutputSettings_Digital.TabIndex = 33
        Me.OP1_OutputSettings_Digital.TabStop = False
        '
        'rbOP1_DALI
        '
        Me.rbOP1_DALI.AutoSize = True
        Me.rbOP1_DALI.Location = New System.Drawing.Point(40, 180)
        Me.rbOP1_DALI.Name = "rbOP1_DALI"
        Me.rbOP1_DALI.Size = New System.Drawing.Size(49, 17)
        Me.rbOP1_DALI.TabIndex = 26
        Me.rbOP1_DALI.TabStop = True
        Me.rbOP1_DALI.Text = "DALI"
        Me.rbOP1_DALI.UseVisualStyleBackColor = True
        '
        'rbOP1_DSI
        '
        Me.rbOP1_DSI.AutoSize = True
        Me.rbOP1_DSI.Location = New System.Drawing.Point(40, 140)
        Me.rbOP1_DSI.Name = "rbOP1_DSI"
        Me.rbOP1_DSI.Size = New System.Drawing.Size(43, 17)
        Me.rbOP1_DSI.TabIndex = 25
        Me.rbOP1_DSI.TabStop = True
        Me.rbOP1_DSI.Text = "DSI"
        Me.rbOP1_DSI.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Silver
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(72, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(94, 25)
        Me.Label71.TabIndex = 24
        Me.Label71.Text = "Output 1"
        '
        'OP2_OutputSettings_Relay
        '
        Me.OP2_OutputSettings_Relay.Controls.Add(Me.OP2RelaySwitchingPoints)
        Me.OP2_OutputSettings_Relay.Controls.Add(Me.rbOP2Relay)
        Me.OP2_OutputSettings_Relay.Controls.Add(Me.Label33)
        Me.OP2_OutputSettings_Relay.Controls.Add(Me.rbOP21To10)
        Me.OP2_OutputSettings_Relay.Location = New System.Drawing.Point(250, 6)
        Me.OP2_OutputSettings_Relay.Name = "OP2_OutputSettings_Relay"
        Me.OP2_OutputSettings_Relay.Size = New System.Drawing.Size(225, 298)
        Me.OP2_OutputSettings_Relay.TabIndex = 4
        Me.OP2_OutputSettings_Relay.TabStop = False
        '
        'OP2RelaySwitchingPoints
        '
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.lblOP2RelayOffLevel)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.lblOP2RelayOnLevel)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.Label29)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.Label30)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.Label31)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.Label32)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.Label34)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.vsbOP2RelayOffLevel)
        Me.OP2RelaySwitchingPoints.Controls.Add(Me.vsbOP2RelayOnLevel)
        Me.OP2RelaySwitchingPoints.ForeColor = System.Drawing.Color.Black
        Me.OP2RelaySwitchingPoints.Location = New System.Drawing.Point(6, 70)
        Me.OP2RelaySwitchingPoints.Name = "OP2RelaySwitchingPoints"
        Me.OP2RelaySwitchingPoints.Size = New System.Drawing.Size(211, 222)
        Me.OP2RelaySwitchingPoints.TabIndex = 36
        Me.OP2RelaySwitchingPoints.TabStop = False
        Me.OP2RelaySwitchingPoints.Text = "Switching Levels"
        '
        'lblOP2RelayOffLevel
        '
        Me.lblOP2RelayOffLevel.Location = New System.Drawing.Point(140, 199)
        Me.lblOP2RelayOffLevel.Name = "lblOP2RelayOffLevel"
        Me.lblOP2RelayOffLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP2RelayOffLevel.TabIndex = 42
        Me.lblOP2RelayOffLevel.Text = "100"
        Me.lblOP2RelayOffLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOP2RelayOnLevel
        '
        Me.lblOP2RelayOnLevel.Location = New System.Drawing.Point(34, 199)
        Me.lblOP2RelayOnLevel.Name = "lblOP2RelayOnLevel"
        Me.lblOP2RelayOnLevel.Size = New System.Drawing.Size(35, 20)
        Me.lblOP2RelayOnLevel.TabIndex = 43
        Me.lblOP2RelayOnLevel.Text = "100"
        Me.lblOP2RelayOnLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(85, 115)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 13)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "- 50% -"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(88, 185)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 13)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "- 0% -"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(82, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "- 100% -"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(129, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 13)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "Relay OFF"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(25, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "Relay ON"
        '
        'vsbOP2RelayOffLevel
        '
        Me.vsbOP2RelayOffLevel.Location = New System.Drawing.Point(150, 45)
        Me.vsbOP2RelayOffLevel.Maximum = 108
        Me.vsbOP2RelayOffLevel.Minimum = 1
        Me.vsbOP2RelayOffLevel.Name = "vsbOP2RelayOffLevel"
        Me.vsbOP2RelayOffLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP2RelayOffLevel.TabIndex = 31
        Me.vsbOP2RelayOffLevel.Value = 1
        '
        'vsbOP2RelayOnLevel
        '
        Me.vsbOP2RelayOnLevel.Location = New System.Drawing.Point(44, 45)
        Me.vsbOP2RelayOnLevel.Maximum = 108
        Me.vsbOP2RelayOnLevel.Minimum = 1
        Me.vsbOP2RelayOnLevel.Name = "vsbOP2RelayOnLevel"
        Me.vsbOP2RelayOnLevel.Size = New System.Drawing.Size(15, 153)
        Me.vsbOP2RelayOnLevel.TabIndex = 30
        Me.vsbOP2RelayOnLevel.Value = 1
        '
        'rbOP2Relay
        '
        Me.rbOP2Relay.AutoSize = True
        Me.rbOP2Relay.Location = New System.Drawing.Point(119, 44)
        Me.rbOP2Relay.Name = "rbOP2Relay"
        Me.rbOP2Relay.Size = New System.Drawing.Size(52, 17)
        Me.rbOP2Relay.TabIndex = 29
        Me.rbOP2Relay.TabStop = True
        Me.rbOP2Relay.Text = "Relay"
        Me.rbOP2Relay.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(51, 16)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(94, 25)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "Output 2"
        '
        'rbOP21To10
        '
        Me.rbOP21To10.AutoSize = True
        Me.rbOP21To10.Location = New System.Drawing.Point(16, 44)
        Me.rbOP21To10.Name = "rbOP21To10"
        Me.rbOP21To10.Size = New System.Drawing.Size(93, 17)
        Me.rbOP21To10.TabIndex = 28
        Me.rbOP21To10.TabStop = True
        Me.rbOP21To10.Text = "1-10 Controller"
        Me.rbOP21To10.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Silver
        Me.TabPage3.Controls.Add(Me.OP4LightLevels)
        Me.TabPage3.Controls.Add(Me.OP3LightLevels)
        Me.TabPage3.Controls.Add(Me.OP2LightLevels)
        Me.TabPage3.Controls.Add(Me.OP1LightLevels)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(968, 310)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Light Levels"
        '
        'OP4LightLevels
        '
        Me.OP4LightLevels.Controls.Add(Me.gbOP4LightLevels)
        Me.OP4LightLevels.Controls.Add(Me.Label51)
        Me.OP4LightLevels.Location = New System.Drawing.Point(736, 6)
        Me.OP4LightLevels.Name = "OP4LightLevels"
        Me.OP4LightLevels.Size = New System.Drawing.Size(225, 298)
        Me.OP4LightLevels.TabIndex = 7
        Me.OP4LightLevels.TabStop = False
        '
        'gbOP4LightLevels
        '
        Me.gbOP4LightLevels.Controls.Add(Me.Label78)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene8)
        Me.gbOP4LightLevels.Controls.Add(Me.Label79)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene7)
        Me.gbOP4LightLevels.Controls.Add(Me.Label80)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene6)
        Me.gbOP4LightLevels.Controls.Add(Me.Label81)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene5)
        Me.gbOP4LightLevels.Controls.Add(Me.Label82)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene4)
        Me.gbOP4LightLevels.Controls.Add(Me.Label83)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene3)
        Me.gbOP4LightLevels.Controls.Add(Me.Label84)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene2)
        Me.gbOP4LightLevels.Controls.Add(Me.Label85)
        Me.gbOP4LightLevels.Controls.Add(Me.lblOP4Scene1)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene8)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene7)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene6)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene5)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene4)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene3)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene2)
        Me.gbOP4LightLevels.Controls.Add(Me.hsbOP4Scene1)
        Me.gbOP4LightLevels.ForeColor = System.Drawing.Color.Black
        Me.gbOP4LightLevels.Location = New System.Drawing.Point(6, 53)
        Me.gbOP4LightLevels.Name = "gbOP4LightLevels"
        Me.gbOP4LightLevels.Size = New System.Drawing.Size(213, 239)
        Me.gbOP4LightLevels.TabIndex = 49
        Me.gbOP4LightLevels.TabStop = False
        Me.gbOP4LightLevels.Text = "Light Levels"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 217)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(20, 13)
        Me.Label78.TabIndex = 71
        Me.Label78.Text = "S8"
        '
        'lblOP4Scene8
        '
        Me.lblOP4Scene8.AutoSize = True
        Me.lblOP4Scene8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene8.Location = New System.Drawing.Point(182, 218)
        Me.lblOP4Scene8.Name = "lblOP4Scene8"
        Me.lblOP4Scene8.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene8.TabIndex = 40
        Me.lblOP4Scene8.Text = "255"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 191)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(20, 13)
        Me.Label79.TabIndex = 70
        Me.Label79.Text = "S7"
        '
        'lblOP4Scene7
        '
        Me.lblOP4Scene7.AutoSize = True
        Me.lblOP4Scene7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene7.Location = New System.Drawing.Point(182, 191)
        Me.lblOP4Scene7.Name = "lblOP4Scene7"
        Me.lblOP4Scene7.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene7.TabIndex = 39
        Me.lblOP4Scene7.Text = "255"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 163)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(20, 13)
        Me.Label80.TabIndex = 69
        Me.Label80.Text = "S6"
        '
        'lblOP4Scene6
        '
        Me.lblOP4Scene6.AutoSize = True
        Me.lblOP4Scene6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene6.Location = New System.Drawing.Point(182, 164)
        Me.lblOP4Scene6.Name = "lblOP4Scene6"
        Me.lblOP4Scene6.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene6.TabIndex = 38
        Me.lblOP4Scene6.Text = "255"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 136)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(20, 13)
        Me.Label81.TabIndex = 68
        Me.Label81.Text = "S5"
        '
        'lblOP4Scene5
        '
        Me.lblOP4Scene5.AutoSize = True
        Me.lblOP4Scene5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene5.Location = New System.Drawing.Point(182, 137)
        Me.lblOP4Scene5.Name = "lblOP4Scene5"
        Me.lblOP4Scene5.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene5.TabIndex = 37
        Me.lblOP4Scene5.Text = "255"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(6, 109)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(20, 13)
        Me.Label82.TabIndex = 67
        Me.Label82.Text = "S4"
        '
        'lblOP4Scene4
        '
        Me.lblOP4Scene4.AutoSize = True
        Me.lblOP4Scene4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene4.Location = New System.Drawing.Point(182, 110)
        Me.lblOP4Scene4.Name = "lblOP4Scene4"
        Me.lblOP4Scene4.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene4.TabIndex = 36
        Me.lblOP4Scene4.Text = "255"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 82)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(20, 13)
        Me.Label83.TabIndex = 66
        Me.Label83.Text = "S3"
        '
        'lblOP4Scene3
        '
        Me.lblOP4Scene3.AutoSize = True
        Me.lblOP4Scene3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene3.Location = New System.Drawing.Point(182, 83)
        Me.lblOP4Scene3.Name = "lblOP4Scene3"
        Me.lblOP4Scene3.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene3.TabIndex = 35
        Me.lblOP4Scene3.Text = "255"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 55)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(20, 13)
        Me.Label84.TabIndex = 65
        Me.Label84.Text = "S2"
        '
        'lblOP4Scene2
        '
        Me.lblOP4Scene2.AutoSize = True
        Me.lblOP4Scene2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
