Partial Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Address = New System.Windows.Forms.TabPage
        Me.Output4Address = New System.Windows.Forms.GroupBox
        Me.chk_DisableOuput_4 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.gbOutput4QS200 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Output4QS200Address = New System.Windows.Forms.NumericUpDown
        Me.gbOutput4Merlin = New System.Windows.Forms.GroupBox
        Me.Output4Master = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Output4Fade = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Output4Channel = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.Output4Zone = New System.Windows.Forms.NumericUpDown
        Me.Output3Address = New System.Windows.Forms.GroupBox
        Me.chk_DisableOuput_3 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.gbOutput3QS200 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Output3QS200Address = New System.Windows.Forms.NumericUpDown
        Me.gbOutput3Merlin = New System.Windows.Forms.GroupBox
        Me.Output3Master = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Output3Fade = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Output3Channel = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Output3Zone = New System.Windows.Forms.NumericUpDown
        Me.Output2Address = New System.Windows.Forms.GroupBox
        Me.chk_DisableOuput_2 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.gbOutput2QS200 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Output2QS200Address = New System.Windows.Forms.NumericUpDown
        Me.gbOutput2Merlin = New System.Windows.Forms.GroupBox
        Me.Output2Master = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Output2Fade = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Output2Channel = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Output2Zone = New System.Windows.Forms.NumericUpDown
        Me.Output1Address = New System.Windows.Forms.GroupBox
        Me.gbOutput1QS200 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Output1QS200Address = New System.Windows.Forms.NumericUpDown
        Me.chk_DisableOuput_1 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.gbOutput1Merlin = New System.Windows.Forms.GroupBox
        Me.Output1Master = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Output1Fade = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Output1Channel = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Output1Zone = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.OP4_OutputSettings_Relay = New System.Windows.Forms.GroupBox
        Me.OP4RelaySwitchingPoints = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblOP4RelayOnLevel = New System.Windows.Forms.Label
        Me.lblOP4RelayOffLevel = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.vsbOP4RelayOffLevel = New System.Windows.Forms.VScrollBar
        Me.vsbOP4RelayOnLevel = New System.Windows.Forms.VScrollBar
        Me.rbOP4Relay = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.rbOP41To10 = New System.Windows.Forms.RadioButton
        Me.OP3_OutputSettings_Relay = New System.Windows.Forms.GroupBox
        Me.OP3RelaySwitchingPoints = New System.Windows.Forms.GroupBox
        Me.lblOP3RelayOffLevel = New System.Windows.Forms.Label
        Me.lblOP3RelayOnLevel = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.vsbOP3RelayOffLevel = New System.Windows.Forms.VScrollBar
        Me.vsbOP3RelayOnLevel = New System.Windows.Forms.VScrollBar
        Me.rbOP3Relay = New System.Windows.Forms.RadioButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.rbOP31To10 = New System.Windows.Forms.RadioButton
        Me.OP2_OutputSettings_Digital = New System.Windows.Forms.GroupBox
        Me.rbOP2_DALI = New System.Windows.Forms.RadioButton
        Me.rbOP2_DSI = New System.Windows.Forms.RadioButton
        Me.Label65 = New System.Windows.Forms.Label
        Me.OP3_OutputSettings_Digital = New System.Windows.Forms.GroupBox
        Me.rbOP3_DALI = New System.Windows.Forms.RadioButton
        Me.Label66 = New System.Windows.Forms.Label
        Me.rbOP3_DSI = New System.Windows.Forms.RadioButton
        Me.OP4_OutputSettings_Digital = New System.Windows.Forms.GroupBox
        Me.rbOP4_DALI = New System.Windows.Forms.RadioButton
        Me.Label67 = New System.Windows.Forms.Label
        Me.rbOP4_DSI = New System.Windows.Forms.RadioButton
        Me.OP1_OutputSettings_Relay = New System.Windows.Forms.GroupBox
        Me.rbOP1Relay = New System.Windows.Forms.RadioButton
        Me.rbOP11To10 = New System.Windows.Forms.RadioButton
        Me.Label38 = New System.Windows.Forms.Label
        Me.OP1RelaySwitchingPoints = New System.Windows.Forms.GroupBox
        Me.lblOP1RelayOffLevel = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.vsbOP1RelayOffLevel = New System.Windows.Forms.VScrollBar
        Me.vsbOP1RelayOnLevel = New System.Windows.Forms.VScrollBar
        Me.lblOP1RelayOnLevel = New System.Windows.Forms.Label
        Me.OP1_OutputSettings_Digital = New System.Windows.Forms.GroupBox
        Me.rbOP1_DALI = New System.Windows.Forms.RadioButton
        Me.rbOP1_DSI = New System.Windows.Forms.RadioButton
        Me.Label71 = New System.Windows.Forms.Label
        Me.OP2_OutputSettings_Relay = New System.Windows.Forms.GroupBox
        Me.OP2RelaySwitchingPoints = New System.Windows.Forms.GroupBox
        Me.lblOP2RelayOffLevel = New System.Windows.Forms.Label
        Me.lblOP2RelayOnLevel = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.vsbOP2RelayOffLevel = New System.Windows.Forms.VScrollBar
        Me.vsbOP2RelayOnLevel = New System.Windows.Forms.VScrollBar
        Me.rbOP2Relay = New System.Windows.Forms.RadioButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.rbOP21To10 = New System.Windows.Forms.RadioButton
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.OP4LightLevels = New System.Windows.Forms.GroupBox
        Me.gbOP4LightLevels = New System.Windows.Forms.GroupBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.lblOP4Scene8 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.lblOP4Scene7 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.lblOP4Scene6 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.lblOP4Scene5 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.lblOP4Scene4 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.lblOP4Scene3 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.lblOP4Scene2 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.lblOP4Scene1 = New System.Windows.Forms.Label
        Me.hsbOP4Scene8 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene7 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene6 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene5 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene4 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene3 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene2 = New System.Windows.Forms.HScrollBar
        Me.hsbOP4Scene1 = New System.Windows.Forms.HScrollBar
        Me.Label51 = New System.Windows.Forms.Label
        Me.OP3LightLevels = New System.Windows.Forms.GroupBox
        Me.gbOP3LightLevels = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.lblOP3Scene8 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.lblOP3Scene7 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.lblOP3Scene6 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.lblOP3Scene5 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.lblOP3Scene4 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.lblOP3Scene3 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.lblOP3Scene2 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.lblOP3Scene1 = New System.Windows.Forms.Label
        Me.hsbOP3Scene8 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene7 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene6 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene5 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene4 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene3 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene2 = New System.Windows.Forms.HScrollBar
        Me.hsbOP3Scene1 = New System.Windows.Forms.HScrollBar
        Me.Label57 = New System.Windows.Forms.Label
        Me.OP2LightLevels = New System.Windows.Forms.GroupBox
        Me.gbOP2LightLevels = New System.Windows.Forms.GroupBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.lblOP2Scene8 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblOP2Scene7 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.lblOP2Scene6 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblOP2Scene5 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.lblOP2Scene4 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblOP2Scene3 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.lblOP2Scene2 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lblOP2Scene1 = New System.Windows.Forms.Label
        Me.hsbOP2Scene8 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene7 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene6 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene5 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene4 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene3 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene2 = New System.Windows.Forms.HScrollBar
        Me.hsbOP2Scene1 = New System.Windows.Forms.HScrollBar
        Me.Label63 = New System.Windows.Forms.Label
        Me.OP1LightLevels = New System.Windows.Forms.GroupBox
        Me.gbOP1LightLevels = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.lblOP1Scene8 = New System.Windows.Forms.Label
        Me.lblOP1Scene7 = New System.Windows.Forms.Label
        Me.lblOP1Scene6 = New System.Windows.Forms.Label
        Me.lblOP1Scene5 = New System.Windows.Forms.Label
        Me.lblOP1Scene4 = New System.Windows.Forms.Label
        Me.lblOP1Scene3 = New System.Windows.Forms.Label
        Me.lblOP1Scene2 = New System.Windows.Forms.Label
        Me.lblOP1Scene1 = New System.Windows.Forms.Label
        Me.hsbOP1Scene8 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene7 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene6 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene5 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene4 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene3 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene2 = New System.Windows.Forms.HScrollBar
        Me.hsbOP1Scene1 = New System.Windows.Forms.HScrollBar
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.rbQS200 = New System.Windows.Forms.RadioButton
        Me.rbDMX = New System.Windows.Forms.RadioButton
        Me.rbMerlin = New System.Windows.Forms.RadioButton
        Me.TabControl1.SuspendLayout()
        Me.Address.SuspendLayout()
        Me.Output4Address.SuspendLayout()
        Me.gbOutput4QS200.SuspendLayout()
        CType(Me.Output4QS200Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOutput4Merlin.SuspendLayout()
        CType(Me.Output4Fade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output4Channel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output4Zone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Output3Address.SuspendLayout()
        Me.gbOutput3QS200.SuspendLayout()
        CType(Me.Output3QS200Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOutput3Merlin.SuspendLayout()
        CType(Me.Output3Fade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output3Channel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output3Zone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Output2Address.SuspendLayout()
        Me.gbOutput2QS200.SuspendLayout()
        CType(Me.Output2QS200Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOutput2Merlin.SuspendLayout()
        CType(Me.Output2Fade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output2Channel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output2Zone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Output1Address.SuspendLayout()
        Me.gbOutput1QS200.SuspendLayout()
        CType(Me.Output1QS200Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOutput1Merlin.SuspendLayout()
        CType(Me.Output1Fade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output1Channel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output1Zone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.OP4_OutputSettings_Relay.SuspendLayout()
        Me.OP4RelaySwitchingPoints.SuspendLayout()
        Me.OP3_OutputSettings_Relay.SuspendLayout()
        Me.OP3RelaySwitchingPoints.SuspendLayout()
        Me.OP2_OutputSettings_Digital.SuspendLayout()
        Me.OP3_OutputSettings_Digital.SuspendLayout()
        Me.OP4_OutputSettings_Digital.SuspendLayout()
        Me.OP1_OutputSettings_Relay.SuspendLayout()
        Me.OP1RelaySwitchingPoints.SuspendLayout()
        Me.OP1_OutputSettings_Digital.SuspendLayout()
        Me.OP2_OutputSettings_Relay.SuspendLayout()
        Me.OP2RelaySwitchingPoints.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.OP4LightLevels.SuspendLayout()
        Me.gbOP4LightLevels.SuspendLayout()
        Me.OP3LightLevels.SuspendLayout()
        Me.gbOP3LightLevels.SuspendLayout()
        Me.OP2LightLevels.SuspendLayout()
        Me.gbOP2LightLevels.SuspendLayout()
        Me.OP1LightLevels.SuspendLayout()
        Me.gbOP1LightLevels.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Address)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(976, 336)
        Me.TabControl1.TabIndex = 1
        '
        'Address
        '
        Me.Address.BackColor = System.Drawing.Color.Silver
        Me.Address.Controls.Add(Me.Output4Address)
        Me.Address.Controls.Add(Me.Output3Address)
        Me.Address.Controls.Add(Me.Output2Address)
        Me.Address.Controls.Add(Me.Output1Address)
        Me.Address.Location = New System.Drawing.Point(4, 22)
        Me.Address.Name = "Address"
        Me.Address.Padding = New System.Windows.Forms.Padding(3)
        Me.Address.Size = New System.Drawing.Size(968, 310)
        Me.Address.TabIndex = 0
        Me.Address.Text = "Address"
        '
        'Output4Address
        '
        Me.Output4Address.Controls.Add(Me.chk_DisableOuput_4)
        Me.Output4Address.Controls.Add(Me.Label5)
        Me.Output4Address.Controls.Add(Me.gbOutput4QS200)
        Me.Output4Address.Controls.Add(Me.gbOutput4Merlin)
        Me.Output4Address.Location = New System.Drawing.Point(736, 6)
        Me.Output4Address.Name = "Output4Address"
        Me.Output4Address.Size = New System.Drawing.Size(225, 298)
        Me.Output4Address.TabIndex = 1
        Me.Output4Address.TabStop = False
        '
        'chk_DisableOuput_4
        '
        Me.chk_DisableOuput_4.AutoSize = True
        Me.chk_DisableOuput_4.Location = New System.Drawing.Point(7, 51)
        Me.chk_DisableOuput_4.Name = "chk_DisableOuput_4"
        Me.chk_DisableOuput_4.Size = New System.Drawing.Size(96, 17)
        Me.chk_DisableOuput_4.TabIndex = 34
        Me.chk_DisableOuput_4.Text = "Disable Output"
        Me.chk_DisableOuput_4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(57, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 25)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Output 4"
        '
        'gbOutput4QS200
        '
        Me.gbOutput4QS200.Controls.Add(Me.Label18)
        Me.gbOutput4QS200.Controls.Add(Me.Output4QS200Address)
        Me.gbOutput4QS200.ForeColor = System.Drawing.Color.Black
        Me.gbOutput4QS200.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput4QS200.Name = "gbOutput4QS200"
        Me.gbOutput4QS200.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput4QS200.TabIndex = 32
        Me.gbOutput4QS200.TabStop = False
        Me.gbOutput4QS200.Text = "SBus/QS512 Address"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(19, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Address"
        '
        'Output4QS200Address
        '
        Me.Output4QS200Address.Location = New System.Drawing.Point(83, 63)
        Me.Output4QS200Address.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Output4QS200Address.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output4QS200Address.Name = "Output4QS200Address"
        Me.Output4QS200Address.Size = New System.Drawing.Size(47, 20)
        Me.Output4QS200Address.TabIndex = 31
        Me.Output4QS200Address.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbOutput4Merlin
        '
        Me.gbOutput4Merlin.Controls.Add(Me.Output4Master)
        Me.gbOutput4Merlin.Controls.Add(Me.Label19)
        Me.gbOutput4Merlin.Controls.Add(Me.Output4Fade)
        Me.gbOutput4Merlin.Controls.Add(Me.Label20)
        Me.gbOutput4Merlin.Controls.Add(Me.Output4Channel)
        Me.gbOutput4Merlin.Controls.Add(Me.Label21)
        Me.gbOutput4Merlin.Controls.Add(Me.Output4Zone)
        Me.gbOutput4Merlin.ForeColor = System.Drawing.Color.Black
        Me.gbOutput4Merlin.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput4Merlin.Name = "gbOutput4Merlin"
        Me.gbOutput4Merlin.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput4Merlin.TabIndex = 31
        Me.gbOutput4Merlin.TabStop = False
        Me.gbOutput4Merlin.Text = "Merlin Address"
        '
        'Output4Master
        '
        Me.Output4Master.AutoSize = True
        Me.Output4Master.Location = New System.Drawing.Point(22, 169)
        Me.Output4Master.Name = "Output4Master"
        Me.Output4Master.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Output4Master.Size = New System.Drawing.Size(100, 17)
        Me.Output4Master.TabIndex = 26
        Me.Output4Master.Text = "Master Channel"
        Me.Output4Master.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 122)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Fade rate"
        '
        'Output4Fade
        '
        Me.Output4Fade.Location = New System.Drawing.Point(83, 118)
        Me.Output4Fade.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Output4Fade.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output4Fade.Name = "Output4Fade"
        Me.Output4Fade.Size = New System.Drawing.Size(47, 20)
        Me.Output4Fade.TabIndex = 29
        Me.Output4Fade.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Channel"
        '
        'Output4Channel
        '
        Me.Output4Channel.Location = New System.Drawing.Point(83, 71)
        Me.Output4Channel.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output4Channel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output4Channel.Name = "Output4Channel"
        Me.Output4Channel.Size = New System.Drawing.Size(47, 20)
        Me.Output4Channel.TabIndex = 27
        Me.Output4Channel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(19, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Zone"
        '
        'Output4Zone
        '
        Me.Output4Zone.Location = New System.Drawing.Point(83, 24)
        Me.Output4Zone.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output4Zone.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output4Zone.Name = "Output4Zone"
        Me.Output4Zone.Size = New System.Drawing.Size(47, 20)
        Me.Output4Zone.TabIndex = 0
        Me.Output4Zone.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Output3Address
        '
        Me.Output3Address.Controls.Add(Me.chk_DisableOuput_3)
        Me.Output3Address.Controls.Add(Me.Label4)
        Me.Output3Address.Controls.Add(Me.gbOutput3QS200)
        Me.Output3Address.Controls.Add(Me.gbOutput3Merlin)
        Me.Output3Address.Location = New System.Drawing.Point(493, 6)
        Me.Output3Address.Name = "Output3Address"
        Me.Output3Address.Size = New System.Drawing.Size(225, 298)
        Me.Output3Address.TabIndex = 1
        Me.Output3Address.TabStop = False
        '
        'chk_DisableOuput_3
        '
        Me.chk_DisableOuput_3.AutoSize = True
        Me.chk_DisableOuput_3.Location = New System.Drawing.Point(7, 51)
        Me.chk_DisableOuput_3.Name = "chk_DisableOuput_3"
        Me.chk_DisableOuput_3.Size = New System.Drawing.Size(96, 17)
        Me.chk_DisableOuput_3.TabIndex = 33
        Me.chk_DisableOuput_3.Text = "Disable Output"
        Me.chk_DisableOuput_3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(60, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 25)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Output 3"
        '
        'gbOutput3QS200
        '
        Me.gbOutput3QS200.Controls.Add(Me.Label14)
        Me.gbOutput3QS200.Controls.Add(Me.Output3QS200Address)
        Me.gbOutput3QS200.ForeColor = System.Drawing.Color.Black
        Me.gbOutput3QS200.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput3QS200.Name = "gbOutput3QS200"
        Me.gbOutput3QS200.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput3QS200.TabIndex = 32
        Me.gbOutput3QS200.TabStop = False
        Me.gbOutput3QS200.Text = "SBus/QS512 Address"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(19, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Address"
        '
        'Output3QS200Address
        '
        Me.Output3QS200Address.Location = New System.Drawing.Point(83, 63)
        Me.Output3QS200Address.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Output3QS200Address.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output3QS200Address.Name = "Output3QS200Address"
        Me.Output3QS200Address.Size = New System.Drawing.Size(47, 20)
        Me.Output3QS200Address.TabIndex = 31
        Me.Output3QS200Address.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbOutput3Merlin
        '
        Me.gbOutput3Merlin.Controls.Add(Me.Output3Master)
        Me.gbOutput3Merlin.Controls.Add(Me.Label15)
        Me.gbOutput3Merlin.Controls.Add(Me.Output3Fade)
        Me.gbOutput3Merlin.Controls.Add(Me.Label16)
        Me.gbOutput3Merlin.Controls.Add(Me.Output3Channel)
        Me.gbOutput3Merlin.Controls.Add(Me.Label17)
        Me.gbOutput3Merlin.Controls.Add(Me.Output3Zone)
        Me.gbOutput3Merlin.ForeColor = System.Drawing.Color.Black
        Me.gbOutput3Merlin.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput3Merlin.Name = "gbOutput3Merlin"
        Me.gbOutput3Merlin.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput3Merlin.TabIndex = 31
        Me.gbOutput3Merlin.TabStop = False
        Me.gbOutput3Merlin.Text = "Merlin Address"
        '
        'Output3Master
        '
        Me.Output3Master.AutoSize = True
        Me.Output3Master.Location = New System.Drawing.Point(22, 169)
        Me.Output3Master.Name = "Output3Master"
        Me.Output3Master.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Output3Master.Size = New System.Drawing.Size(100, 17)
        Me.Output3Master.TabIndex = 26
        Me.Output3Master.Text = "Master Channel"
        Me.Output3Master.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(19, 122)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Fade rate"
        '
        'Output3Fade
        '
        Me.Output3Fade.Location = New System.Drawing.Point(83, 118)
        Me.Output3Fade.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Output3Fade.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output3Fade.Name = "Output3Fade"
        Me.Output3Fade.Size = New System.Drawing.Size(47, 20)
        Me.Output3Fade.TabIndex = 29
        Me.Output3Fade.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(19, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Channel"
        '
        'Output3Channel
        '
        Me.Output3Channel.Location = New System.Drawing.Point(83, 71)
        Me.Output3Channel.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output3Channel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output3Channel.Name = "Output3Channel"
        Me.Output3Channel.Size = New System.Drawing.Size(47, 20)
        Me.Output3Channel.TabIndex = 27
        Me.Output3Channel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(19, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Zone"
        '
        'Output3Zone
        '
        Me.Output3Zone.Location = New System.Drawing.Point(83, 24)
        Me.Output3Zone.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output3Zone.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output3Zone.Name = "Output3Zone"
        Me.Output3Zone.Size = New System.Drawing.Size(47, 20)
        Me.Output3Zone.TabIndex = 0
        Me.Output3Zone.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Output2Address
        '
        Me.Output2Address.Controls.Add(Me.chk_DisableOuput_2)
        Me.Output2Address.Controls.Add(Me.Label3)
        Me.Output2Address.Controls.Add(Me.gbOutput2QS200)
        Me.Output2Address.Controls.Add(Me.gbOutput2Merlin)
        Me.Output2Address.Location = New System.Drawing.Point(250, 6)
        Me.Output2Address.Name = "Output2Address"
        Me.Output2Address.Size = New System.Drawing.Size(225, 298)
        Me.Output2Address.TabIndex = 1
        Me.Output2Address.TabStop = False
        '
        'chk_DisableOuput_2
        '
        Me.chk_DisableOuput_2.AutoSize = True
        Me.chk_DisableOuput_2.Location = New System.Drawing.Point(7, 51)
        Me.chk_DisableOuput_2.Name = "chk_DisableOuput_2"
        Me.chk_DisableOuput_2.Size = New System.Drawing.Size(96, 17)
        Me.chk_DisableOuput_2.TabIndex = 28
        Me.chk_DisableOuput_2.Text = "Disable Output"
        Me.chk_DisableOuput_2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(51, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 25)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Output 2"
        '
        'gbOutput2QS200
        '
        Me.gbOutput2QS200.Controls.Add(Me.Label10)
        Me.gbOutput2QS200.Controls.Add(Me.Output2QS200Address)
        Me.gbOutput2QS200.ForeColor = System.Drawing.Color.Black
        Me.gbOutput2QS200.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput2QS200.Name = "gbOutput2QS200"
        Me.gbOutput2QS200.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput2QS200.TabIndex = 32
        Me.gbOutput2QS200.TabStop = False
        Me.gbOutput2QS200.Text = "SBus/QS512 Address"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Address"
        '
        'Output2QS200Address
        '
        Me.Output2QS200Address.Location = New System.Drawing.Point(83, 63)
        Me.Output2QS200Address.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Output2QS200Address.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output2QS200Address.Name = "Output2QS200Address"
        Me.Output2QS200Address.Size = New System.Drawing.Size(47, 20)
        Me.Output2QS200Address.TabIndex = 31
        Me.Output2QS200Address.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbOutput2Merlin
        '
        Me.gbOutput2Merlin.Controls.Add(Me.Output2Master)
        Me.gbOutput2Merlin.Controls.Add(Me.Label11)
        Me.gbOutput2Merlin.Controls.Add(Me.Output2Fade)
        Me.gbOutput2Merlin.Controls.Add(Me.Label12)
        Me.gbOutput2Merlin.Controls.Add(Me.Output2Channel)
        Me.gbOutput2Merlin.Controls.Add(Me.Label13)
        Me.gbOutput2Merlin.Controls.Add(Me.Output2Zone)
        Me.gbOutput2Merlin.ForeColor = System.Drawing.Color.Black
        Me.gbOutput2Merlin.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput2Merlin.Name = "gbOutput2Merlin"
        Me.gbOutput2Merlin.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput2Merlin.TabIndex = 31
        Me.gbOutput2Merlin.TabStop = False
        Me.gbOutput2Merlin.Text = "Merlin Address"
        '
        'Output2Master
        '
        Me.Output2Master.AutoSize = True
        Me.Output2Master.Location = New System.Drawing.Point(22, 169)
        Me.Output2Master.Name = "Output2Master"
        Me.Output2Master.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Output2Master.Size = New System.Drawing.Size(100, 17)
        Me.Output2Master.TabIndex = 26
        Me.Output2Master.Text = "Master Channel"
        Me.Output2Master.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 122)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Fade rate"
        '
        'Output2Fade
        '
        Me.Output2Fade.Location = New System.Drawing.Point(83, 118)
        Me.Output2Fade.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.Output2Fade.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output2Fade.Name = "Output2Fade"
        Me.Output2Fade.Size = New System.Drawing.Size(47, 20)
        Me.Output2Fade.TabIndex = 29
        Me.Output2Fade.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(19, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Channel"
        '
        'Output2Channel
        '
        Me.Output2Channel.Location = New System.Drawing.Point(83, 71)
        Me.Output2Channel.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output2Channel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output2Channel.Name = "Output2Channel"
        Me.Output2Channel.Size = New System.Drawing.Size(47, 20)
        Me.Output2Channel.TabIndex = 27
        Me.Output2Channel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(19, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Zone"
        '
        'Output2Zone
        '
        Me.Output2Zone.Location = New System.Drawing.Point(83, 24)
        Me.Output2Zone.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Output2Zone.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output2Zone.Name = "Output2Zone"
        Me.Output2Zone.Size = New System.Drawing.Size(47, 20)
        Me.Output2Zone.TabIndex = 0
        Me.Output2Zone.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Output1Address
        '
        Me.Output1Address.Controls.Add(Me.gbOutput1QS200)
        Me.Output1Address.Controls.Add(Me.chk_DisableOuput_1)
        Me.Output1Address.Controls.Add(Me.Label8)
        Me.Output1Address.Controls.Add(Me.gbOutput1Merlin)
        Me.Output1Address.Location = New System.Drawing.Point(7, 6)
        Me.Output1Address.Name = "Output1Address"
        Me.Output1Address.Size = New System.Drawing.Size(225, 298)
        Me.Output1Address.TabIndex = 0
        Me.Output1Address.TabStop = False
        '
        'gbOutput1QS200
        '
        Me.gbOutput1QS200.Controls.Add(Me.Label9)
        Me.gbOutput1QS200.Controls.Add(Me.Output1QS200Address)
        Me.gbOutput1QS200.ForeColor = System.Drawing.Color.Black
        Me.gbOutput1QS200.Location = New System.Drawing.Point(6, 85)
        Me.gbOutput1QS200.Name = "gbOutput1QS200"
        Me.gbOutput1QS200.Size = New System.Drawing.Size(213, 205)
        Me.gbOutput1QS200.TabIndex = 26
        Me.gbOutput1QS200.TabStop = False
        Me.gbOutput1QS200.Text = "SBus/QS512 Address"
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
        Me.lblOP4Scene2.Location = New System.Drawing.Point(182, 56)
        Me.lblOP4Scene2.Name = "lblOP4Scene2"
        Me.lblOP4Scene2.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene2.TabIndex = 34
        Me.lblOP4Scene2.Text = "255"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 29)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(20, 13)
        Me.Label85.TabIndex = 64
        Me.Label85.Text = "S1"
        '
        'lblOP4Scene1
        '
        Me.lblOP4Scene1.AutoSize = True
        Me.lblOP4Scene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP4Scene1.Location = New System.Drawing.Point(182, 29)
        Me.lblOP4Scene1.Name = "lblOP4Scene1"
        Me.lblOP4Scene1.Size = New System.Drawing.Size(25, 13)
        Me.lblOP4Scene1.TabIndex = 26
        Me.lblOP4Scene1.Text = "255"
        '
        'hsbOP4Scene8
        '
        Me.hsbOP4Scene8.Location = New System.Drawing.Point(29, 218)
        Me.hsbOP4Scene8.Maximum = 109
        Me.hsbOP4Scene8.Name = "hsbOP4Scene8"
        Me.hsbOP4Scene8.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene8.TabIndex = 33
        '
        'hsbOP4Scene7
        '
        Me.hsbOP4Scene7.Location = New System.Drawing.Point(29, 191)
        Me.hsbOP4Scene7.Maximum = 109
        Me.hsbOP4Scene7.Name = "hsbOP4Scene7"
        Me.hsbOP4Scene7.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene7.TabIndex = 32
        '
        'hsbOP4Scene6
        '
        Me.hsbOP4Scene6.Location = New System.Drawing.Point(29, 164)
        Me.hsbOP4Scene6.Maximum = 109
        Me.hsbOP4Scene6.Name = "hsbOP4Scene6"
        Me.hsbOP4Scene6.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene6.TabIndex = 31
        '
        'hsbOP4Scene5
        '
        Me.hsbOP4Scene5.Location = New System.Drawing.Point(29, 137)
        Me.hsbOP4Scene5.Maximum = 109
        Me.hsbOP4Scene5.Name = "hsbOP4Scene5"
        Me.hsbOP4Scene5.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene5.TabIndex = 30
        '
        'hsbOP4Scene4
        '
        Me.hsbOP4Scene4.Location = New System.Drawing.Point(29, 110)
        Me.hsbOP4Scene4.Maximum = 109
        Me.hsbOP4Scene4.Name = "hsbOP4Scene4"
        Me.hsbOP4Scene4.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene4.TabIndex = 29
        '
        'hsbOP4Scene3
        '
        Me.hsbOP4Scene3.Location = New System.Drawing.Point(29, 83)
        Me.hsbOP4Scene3.Maximum = 109
        Me.hsbOP4Scene3.Name = "hsbOP4Scene3"
        Me.hsbOP4Scene3.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene3.TabIndex = 28
        '
        'hsbOP4Scene2
        '
        Me.hsbOP4Scene2.Location = New System.Drawing.Point(29, 56)
        Me.hsbOP4Scene2.Maximum = 109
        Me.hsbOP4Scene2.Name = "hsbOP4Scene2"
        Me.hsbOP4Scene2.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene2.TabIndex = 27
        '
        'hsbOP4Scene1
        '
        Me.hsbOP4Scene1.Location = New System.Drawing.Point(29, 29)
        Me.hsbOP4Scene1.Maximum = 109
        Me.hsbOP4Scene1.Name = "hsbOP4Scene1"
        Me.hsbOP4Scene1.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4Scene1.TabIndex = 26
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Silver
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(57, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(94, 25)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "Output 4"
        '
        'OP3LightLevels
        '
        Me.OP3LightLevels.Controls.Add(Me.gbOP3LightLevels)
        Me.OP3LightLevels.Controls.Add(Me.Label57)
        Me.OP3LightLevels.Location = New System.Drawing.Point(493, 6)
        Me.OP3LightLevels.Name = "OP3LightLevels"
        Me.OP3LightLevels.Size = New System.Drawing.Size(225, 298)
        Me.OP3LightLevels.TabIndex = 9
        Me.OP3LightLevels.TabStop = False
        '
        'gbOP3LightLevels
        '
        Me.gbOP3LightLevels.Controls.Add(Me.Label68)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene8)
        Me.gbOP3LightLevels.Controls.Add(Me.Label70)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene7)
        Me.gbOP3LightLevels.Controls.Add(Me.Label72)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene6)
        Me.gbOP3LightLevels.Controls.Add(Me.Label73)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene5)
        Me.gbOP3LightLevels.Controls.Add(Me.Label74)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene4)
        Me.gbOP3LightLevels.Controls.Add(Me.Label75)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene3)
        Me.gbOP3LightLevels.Controls.Add(Me.Label76)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene2)
        Me.gbOP3LightLevels.Controls.Add(Me.Label77)
        Me.gbOP3LightLevels.Controls.Add(Me.lblOP3Scene1)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene8)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene7)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene6)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene5)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene4)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene3)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene2)
        Me.gbOP3LightLevels.Controls.Add(Me.hsbOP3Scene1)
        Me.gbOP3LightLevels.ForeColor = System.Drawing.Color.Black
        Me.gbOP3LightLevels.Location = New System.Drawing.Point(6, 53)
        Me.gbOP3LightLevels.Name = "gbOP3LightLevels"
        Me.gbOP3LightLevels.Size = New System.Drawing.Size(213, 239)
        Me.gbOP3LightLevels.TabIndex = 49
        Me.gbOP3LightLevels.TabStop = False
        Me.gbOP3LightLevels.Text = "Light Levels"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 217)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 13)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "S8"
        '
        'lblOP3Scene8
        '
        Me.lblOP3Scene8.AutoSize = True
        Me.lblOP3Scene8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene8.Location = New System.Drawing.Point(182, 218)
        Me.lblOP3Scene8.Name = "lblOP3Scene8"
        Me.lblOP3Scene8.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene8.TabIndex = 40
        Me.lblOP3Scene8.Text = "255"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 191)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 13)
        Me.Label70.TabIndex = 62
        Me.Label70.Text = "S7"
        '
        'lblOP3Scene7
        '
        Me.lblOP3Scene7.AutoSize = True
        Me.lblOP3Scene7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene7.Location = New System.Drawing.Point(182, 191)
        Me.lblOP3Scene7.Name = "lblOP3Scene7"
        Me.lblOP3Scene7.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene7.TabIndex = 39
        Me.lblOP3Scene7.Text = "255"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 163)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(20, 13)
        Me.Label72.TabIndex = 61
        Me.Label72.Text = "S6"
        '
        'lblOP3Scene6
        '
        Me.lblOP3Scene6.AutoSize = True
        Me.lblOP3Scene6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene6.Location = New System.Drawing.Point(182, 164)
        Me.lblOP3Scene6.Name = "lblOP3Scene6"
        Me.lblOP3Scene6.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene6.TabIndex = 38
        Me.lblOP3Scene6.Text = "255"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 136)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(20, 13)
        Me.Label73.TabIndex = 60
        Me.Label73.Text = "S5"
        '
        'lblOP3Scene5
        '
        Me.lblOP3Scene5.AutoSize = True
        Me.lblOP3Scene5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene5.Location = New System.Drawing.Point(182, 137)
        Me.lblOP3Scene5.Name = "lblOP3Scene5"
        Me.lblOP3Scene5.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene5.TabIndex = 37
        Me.lblOP3Scene5.Text = "255"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(6, 109)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(20, 13)
        Me.Label74.TabIndex = 59
        Me.Label74.Text = "S4"
        '
        'lblOP3Scene4
        '
        Me.lblOP3Scene4.AutoSize = True
        Me.lblOP3Scene4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene4.Location = New System.Drawing.Point(182, 110)
        Me.lblOP3Scene4.Name = "lblOP3Scene4"
        Me.lblOP3Scene4.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene4.TabIndex = 36
        Me.lblOP3Scene4.Text = "255"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(6, 82)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(20, 13)
        Me.Label75.TabIndex = 58
        Me.Label75.Text = "S3"
        '
        'lblOP3Scene3
        '
        Me.lblOP3Scene3.AutoSize = True
        Me.lblOP3Scene3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene3.Location = New System.Drawing.Point(182, 83)
        Me.lblOP3Scene3.Name = "lblOP3Scene3"
        Me.lblOP3Scene3.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene3.TabIndex = 35
        Me.lblOP3Scene3.Text = "255"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(6, 55)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(20, 13)
        Me.Label76.TabIndex = 57
        Me.Label76.Text = "S2"
        '
        'lblOP3Scene2
        '
        Me.lblOP3Scene2.AutoSize = True
        Me.lblOP3Scene2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene2.Location = New System.Drawing.Point(182, 56)
        Me.lblOP3Scene2.Name = "lblOP3Scene2"
        Me.lblOP3Scene2.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene2.TabIndex = 34
        Me.lblOP3Scene2.Text = "255"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(6, 29)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(20, 13)
        Me.Label77.TabIndex = 56
        Me.Label77.Text = "S1"
        '
        'lblOP3Scene1
        '
        Me.lblOP3Scene1.AutoSize = True
        Me.lblOP3Scene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP3Scene1.Location = New System.Drawing.Point(182, 29)
        Me.lblOP3Scene1.Name = "lblOP3Scene1"
        Me.lblOP3Scene1.Size = New System.Drawing.Size(25, 13)
        Me.lblOP3Scene1.TabIndex = 26
        Me.lblOP3Scene1.Text = "255"
        '
        'hsbOP3Scene8
        '
        Me.hsbOP3Scene8.Location = New System.Drawing.Point(29, 218)
        Me.hsbOP3Scene8.Maximum = 109
        Me.hsbOP3Scene8.Name = "hsbOP3Scene8"
        Me.hsbOP3Scene8.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene8.TabIndex = 33
        '
        'hsbOP3Scene7
        '
        Me.hsbOP3Scene7.Location = New System.Drawing.Point(29, 191)
        Me.hsbOP3Scene7.Maximum = 109
        Me.hsbOP3Scene7.Name = "hsbOP3Scene7"
        Me.hsbOP3Scene7.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene7.TabIndex = 32
        '
        'hsbOP3Scene6
        '
        Me.hsbOP3Scene6.Location = New System.Drawing.Point(29, 164)
        Me.hsbOP3Scene6.Maximum = 109
        Me.hsbOP3Scene6.Name = "hsbOP3Scene6"
        Me.hsbOP3Scene6.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene6.TabIndex = 31
        '
        'hsbOP3Scene5
        '
        Me.hsbOP3Scene5.Location = New System.Drawing.Point(29, 137)
        Me.hsbOP3Scene5.Maximum = 109
        Me.hsbOP3Scene5.Name = "hsbOP3Scene5"
        Me.hsbOP3Scene5.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene5.TabIndex = 30
        '
        'hsbOP3Scene4
        '
        Me.hsbOP3Scene4.Location = New System.Drawing.Point(29, 110)
        Me.hsbOP3Scene4.Maximum = 109
        Me.hsbOP3Scene4.Name = "hsbOP3Scene4"
        Me.hsbOP3Scene4.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene4.TabIndex = 29
        '
        'hsbOP3Scene3
        '
        Me.hsbOP3Scene3.Location = New System.Drawing.Point(29, 83)
        Me.hsbOP3Scene3.Maximum = 109
        Me.hsbOP3Scene3.Name = "hsbOP3Scene3"
        Me.hsbOP3Scene3.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene3.TabIndex = 28
        '
        'hsbOP3Scene2
        '
        Me.hsbOP3Scene2.Location = New System.Drawing.Point(29, 56)
        Me.hsbOP3Scene2.Maximum = 109
        Me.hsbOP3Scene2.Name = "hsbOP3Scene2"
        Me.hsbOP3Scene2.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene2.TabIndex = 27
        '
        'hsbOP3Scene1
        '
        Me.hsbOP3Scene1.Location = New System.Drawing.Point(29, 29)
        Me.hsbOP3Scene1.Maximum = 109
        Me.hsbOP3Scene1.Name = "hsbOP3Scene1"
        Me.hsbOP3Scene1.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3Scene1.TabIndex = 26
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Silver
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(60, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(94, 25)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = "Output 3"
        '
        'OP2LightLevels
        '
        Me.OP2LightLevels.Controls.Add(Me.gbOP2LightLevels)
        Me.OP2LightLevels.Controls.Add(Me.Label63)
        Me.OP2LightLevels.Location = New System.Drawing.Point(250, 6)
        Me.OP2LightLevels.Name = "OP2LightLevels"
        Me.OP2LightLevels.Size = New System.Drawing.Size(225, 298)
        Me.OP2LightLevels.TabIndex = 8
        Me.OP2LightLevels.TabStop = False
        '
        'gbOP2LightLevels
        '
        Me.gbOP2LightLevels.Controls.Add(Me.Label55)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene8)
        Me.gbOP2LightLevels.Controls.Add(Me.Label56)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene7)
        Me.gbOP2LightLevels.Controls.Add(Me.Label58)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene6)
        Me.gbOP2LightLevels.Controls.Add(Me.Label59)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene5)
        Me.gbOP2LightLevels.Controls.Add(Me.Label60)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene4)
        Me.gbOP2LightLevels.Controls.Add(Me.Label61)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene3)
        Me.gbOP2LightLevels.Controls.Add(Me.Label62)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene2)
        Me.gbOP2LightLevels.Controls.Add(Me.Label64)
        Me.gbOP2LightLevels.Controls.Add(Me.lblOP2Scene1)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene8)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene7)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene6)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene5)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene4)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene3)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene2)
        Me.gbOP2LightLevels.Controls.Add(Me.hsbOP2Scene1)
        Me.gbOP2LightLevels.ForeColor = System.Drawing.Color.Black
        Me.gbOP2LightLevels.Location = New System.Drawing.Point(6, 53)
        Me.gbOP2LightLevels.Name = "gbOP2LightLevels"
        Me.gbOP2LightLevels.Size = New System.Drawing.Size(213, 239)
        Me.gbOP2LightLevels.TabIndex = 49
        Me.gbOP2LightLevels.TabStop = False
        Me.gbOP2LightLevels.Text = "Light Levels"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 217)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 13)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = "S8"
        '
        'lblOP2Scene8
        '
        Me.lblOP2Scene8.AutoSize = True
        Me.lblOP2Scene8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene8.Location = New System.Drawing.Point(182, 218)
        Me.lblOP2Scene8.Name = "lblOP2Scene8"
        Me.lblOP2Scene8.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene8.TabIndex = 40
        Me.lblOP2Scene8.Text = "255"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 191)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 13)
        Me.Label56.TabIndex = 54
        Me.Label56.Text = "S7"
        '
        'lblOP2Scene7
        '
        Me.lblOP2Scene7.AutoSize = True
        Me.lblOP2Scene7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene7.Location = New System.Drawing.Point(182, 191)
        Me.lblOP2Scene7.Name = "lblOP2Scene7"
        Me.lblOP2Scene7.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene7.TabIndex = 39
        Me.lblOP2Scene7.Text = "255"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 163)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 13)
        Me.Label58.TabIndex = 53
        Me.Label58.Text = "S6"
        '
        'lblOP2Scene6
        '
        Me.lblOP2Scene6.AutoSize = True
        Me.lblOP2Scene6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene6.Location = New System.Drawing.Point(182, 164)
        Me.lblOP2Scene6.Name = "lblOP2Scene6"
        Me.lblOP2Scene6.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene6.TabIndex = 38
        Me.lblOP2Scene6.Text = "255"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 136)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(20, 13)
        Me.Label59.TabIndex = 52
        Me.Label59.Text = "S5"
        '
        'lblOP2Scene5
        '
        Me.lblOP2Scene5.AutoSize = True
        Me.lblOP2Scene5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene5.Location = New System.Drawing.Point(182, 137)
        Me.lblOP2Scene5.Name = "lblOP2Scene5"
        Me.lblOP2Scene5.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene5.TabIndex = 37
        Me.lblOP2Scene5.Text = "255"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 109)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 13)
        Me.Label60.TabIndex = 51
        Me.Label60.Text = "S4"
        '
        'lblOP2Scene4
        '
        Me.lblOP2Scene4.AutoSize = True
        Me.lblOP2Scene4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene4.Location = New System.Drawing.Point(182, 110)
        Me.lblOP2Scene4.Name = "lblOP2Scene4"
        Me.lblOP2Scene4.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene4.TabIndex = 36
        Me.lblOP2Scene4.Text = "255"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 82)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(20, 13)
        Me.Label61.TabIndex = 50
        Me.Label61.Text = "S3"
        '
        'lblOP2Scene3
        '
        Me.lblOP2Scene3.AutoSize = True
        Me.lblOP2Scene3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene3.Location = New System.Drawing.Point(182, 83)
        Me.lblOP2Scene3.Name = "lblOP2Scene3"
        Me.lblOP2Scene3.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene3.TabIndex = 35
        Me.lblOP2Scene3.Text = "255"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(6, 55)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 13)
        Me.Label62.TabIndex = 49
        Me.Label62.Text = "S2"
        '
        'lblOP2Scene2
        '
        Me.lblOP2Scene2.AutoSize = True
        Me.lblOP2Scene2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene2.Location = New System.Drawing.Point(182, 56)
        Me.lblOP2Scene2.Name = "lblOP2Scene2"
        Me.lblOP2Scene2.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene2.TabIndex = 34
        Me.lblOP2Scene2.Text = "255"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 29)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 13)
        Me.Label64.TabIndex = 48
        Me.Label64.Text = "S1"
        '
        'lblOP2Scene1
        '
        Me.lblOP2Scene1.AutoSize = True
        Me.lblOP2Scene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP2Scene1.Location = New System.Drawing.Point(182, 29)
        Me.lblOP2Scene1.Name = "lblOP2Scene1"
        Me.lblOP2Scene1.Size = New System.Drawing.Size(25, 13)
        Me.lblOP2Scene1.TabIndex = 26
        Me.lblOP2Scene1.Text = "255"
        '
        'hsbOP2Scene8
        '
        Me.hsbOP2Scene8.Location = New System.Drawing.Point(29, 218)
        Me.hsbOP2Scene8.Maximum = 109
        Me.hsbOP2Scene8.Name = "hsbOP2Scene8"
        Me.hsbOP2Scene8.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene8.TabIndex = 33
        '
        'hsbOP2Scene7
        '
        Me.hsbOP2Scene7.Location = New System.Drawing.Point(29, 191)
        Me.hsbOP2Scene7.Maximum = 109
        Me.hsbOP2Scene7.Name = "hsbOP2Scene7"
        Me.hsbOP2Scene7.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene7.TabIndex = 32
        '
        'hsbOP2Scene6
        '
        Me.hsbOP2Scene6.Location = New System.Drawing.Point(29, 164)
        Me.hsbOP2Scene6.Maximum = 109
        Me.hsbOP2Scene6.Name = "hsbOP2Scene6"
        Me.hsbOP2Scene6.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene6.TabIndex = 31
        '
        'hsbOP2Scene5
        '
        Me.hsbOP2Scene5.Location = New System.Drawing.Point(29, 137)
        Me.hsbOP2Scene5.Maximum = 109
        Me.hsbOP2Scene5.Name = "hsbOP2Scene5"
        Me.hsbOP2Scene5.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene5.TabIndex = 30
        '
        'hsbOP2Scene4
        '
        Me.hsbOP2Scene4.Location = New System.Drawing.Point(29, 110)
        Me.hsbOP2Scene4.Maximum = 109
        Me.hsbOP2Scene4.Name = "hsbOP2Scene4"
        Me.hsbOP2Scene4.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene4.TabIndex = 29
        '
        'hsbOP2Scene3
        '
        Me.hsbOP2Scene3.Location = New System.Drawing.Point(29, 83)
        Me.hsbOP2Scene3.Maximum = 109
        Me.hsbOP2Scene3.Name = "hsbOP2Scene3"
        Me.hsbOP2Scene3.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene3.TabIndex = 28
        '
        'hsbOP2Scene2
        '
        Me.hsbOP2Scene2.Location = New System.Drawing.Point(29, 56)
        Me.hsbOP2Scene2.Maximum = 109
        Me.hsbOP2Scene2.Name = "hsbOP2Scene2"
        Me.hsbOP2Scene2.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene2.TabIndex = 27
        '
        'hsbOP2Scene1
        '
        Me.hsbOP2Scene1.Location = New System.Drawing.Point(29, 29)
        Me.hsbOP2Scene1.Maximum = 109
        Me.hsbOP2Scene1.Name = "hsbOP2Scene1"
        Me.hsbOP2Scene1.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2Scene1.TabIndex = 26
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Silver
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(51, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(94, 25)
        Me.Label63.TabIndex = 25
        Me.Label63.Text = "Output 2"
        '
        'OP1LightLevels
        '
        Me.OP1LightLevels.Controls.Add(Me.gbOP1LightLevels)
        Me.OP1LightLevels.Controls.Add(Me.Label69)
        Me.OP1LightLevels.Location = New System.Drawing.Point(7, 6)
        Me.OP1LightLevels.Name = "OP1LightLevels"
        Me.OP1LightLevels.Size = New System.Drawing.Size(225, 298)
        Me.OP1LightLevels.TabIndex = 6
        Me.OP1LightLevels.TabStop = False
        '
        'gbOP1LightLevels
        '
        Me.gbOP1LightLevels.Controls.Add(Me.Label54)
        Me.gbOP1LightLevels.Controls.Add(Me.Label53)
        Me.gbOP1LightLevels.Controls.Add(Me.Label52)
        Me.gbOP1LightLevels.Controls.Add(Me.Label50)
        Me.gbOP1LightLevels.Controls.Add(Me.Label49)
        Me.gbOP1LightLevels.Controls.Add(Me.Label48)
        Me.gbOP1LightLevels.Controls.Add(Me.Label47)
        Me.gbOP1LightLevels.Controls.Add(Me.Label46)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene8)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene7)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene6)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene5)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene4)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene3)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene2)
        Me.gbOP1LightLevels.Controls.Add(Me.lblOP1Scene1)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene8)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene7)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene6)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene5)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene4)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene3)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene2)
        Me.gbOP1LightLevels.Controls.Add(Me.hsbOP1Scene1)
        Me.gbOP1LightLevels.ForeColor = System.Drawing.Color.Black
        Me.gbOP1LightLevels.Location = New System.Drawing.Point(6, 53)
        Me.gbOP1LightLevels.Name = "gbOP1LightLevels"
        Me.gbOP1LightLevels.Size = New System.Drawing.Size(213, 239)
        Me.gbOP1LightLevels.TabIndex = 26
        Me.gbOP1LightLevels.TabStop = False
        Me.gbOP1LightLevels.Text = "Light Levels"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 217)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 13)
        Me.Label54.TabIndex = 47
        Me.Label54.Text = "S8"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 191)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(20, 13)
        Me.Label53.TabIndex = 46
        Me.Label53.Text = "S7"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(6, 163)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 13)
        Me.Label52.TabIndex = 45
        Me.Label52.Text = "S6"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 136)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 13)
        Me.Label50.TabIndex = 44
        Me.Label50.Text = "S5"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 109)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(20, 13)
        Me.Label49.TabIndex = 43
        Me.Label49.Text = "S4"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 82)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 13)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "S3"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 55)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(20, 13)
        Me.Label47.TabIndex = 41
        Me.Label47.Text = "S2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 29)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 13)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "S1"
        '
        'lblOP1Scene8
        '
        Me.lblOP1Scene8.AutoSize = True
        Me.lblOP1Scene8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene8.Location = New System.Drawing.Point(182, 218)
        Me.lblOP1Scene8.Name = "lblOP1Scene8"
        Me.lblOP1Scene8.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene8.TabIndex = 40
        Me.lblOP1Scene8.Text = "255"
        '
        'lblOP1Scene7
        '
        Me.lblOP1Scene7.AutoSize = True
        Me.lblOP1Scene7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene7.Location = New System.Drawing.Point(182, 191)
        Me.lblOP1Scene7.Name = "lblOP1Scene7"
        Me.lblOP1Scene7.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene7.TabIndex = 39
        Me.lblOP1Scene7.Text = "255"
        '
        'lblOP1Scene6
        '
        Me.lblOP1Scene6.AutoSize = True
        Me.lblOP1Scene6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene6.Location = New System.Drawing.Point(182, 164)
        Me.lblOP1Scene6.Name = "lblOP1Scene6"
        Me.lblOP1Scene6.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene6.TabIndex = 38
        Me.lblOP1Scene6.Text = "255"
        '
        'lblOP1Scene5
        '
        Me.lblOP1Scene5.AutoSize = True
        Me.lblOP1Scene5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene5.Location = New System.Drawing.Point(182, 137)
        Me.lblOP1Scene5.Name = "lblOP1Scene5"
        Me.lblOP1Scene5.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene5.TabIndex = 37
        Me.lblOP1Scene5.Text = "255"
        '
        'lblOP1Scene4
        '
        Me.lblOP1Scene4.AutoSize = True
        Me.lblOP1Scene4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene4.Location = New System.Drawing.Point(182, 110)
        Me.lblOP1Scene4.Name = "lblOP1Scene4"
        Me.lblOP1Scene4.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene4.TabIndex = 36
        Me.lblOP1Scene4.Text = "255"
        '
        'lblOP1Scene3
        '
        Me.lblOP1Scene3.AutoSize = True
        Me.lblOP1Scene3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene3.Location = New System.Drawing.Point(182, 83)
        Me.lblOP1Scene3.Name = "lblOP1Scene3"
        Me.lblOP1Scene3.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene3.TabIndex = 35
        Me.lblOP1Scene3.Text = "255"
        '
        'lblOP1Scene2
        '
        Me.lblOP1Scene2.AutoSize = True
        Me.lblOP1Scene2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene2.Location = New System.Drawing.Point(182, 56)
        Me.lblOP1Scene2.Name = "lblOP1Scene2"
        Me.lblOP1Scene2.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene2.TabIndex = 34
        Me.lblOP1Scene2.Text = "255"
        '
        'lblOP1Scene1
        '
        Me.lblOP1Scene1.AutoSize = True
        Me.lblOP1Scene1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOP1Scene1.Location = New System.Drawing.Point(182, 29)
        Me.lblOP1Scene1.Name = "lblOP1Scene1"
        Me.lblOP1Scene1.Size = New System.Drawing.Size(25, 13)
        Me.lblOP1Scene1.TabIndex = 26
        Me.lblOP1Scene1.Text = "255"
        '
        'hsbOP1Scene8
        '
        Me.hsbOP1Scene8.Location = New System.Drawing.Point(29, 218)
        Me.hsbOP1Scene8.Maximum = 109
        Me.hsbOP1Scene8.Name = "hsbOP1Scene8"
        Me.hsbOP1Scene8.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene8.TabIndex = 33
        '
        'hsbOP1Scene7
        '
        Me.hsbOP1Scene7.Location = New System.Drawing.Point(29, 191)
        Me.hsbOP1Scene7.Maximum = 109
        Me.hsbOP1Scene7.Name = "hsbOP1Scene7"
        Me.hsbOP1Scene7.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene7.TabIndex = 32
        '
        'hsbOP1Scene6
        '
        Me.hsbOP1Scene6.Location = New System.Drawing.Point(29, 164)
        Me.hsbOP1Scene6.Maximum = 109
        Me.hsbOP1Scene6.Name = "hsbOP1Scene6"
        Me.hsbOP1Scene6.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene6.TabIndex = 31
        '
        'hsbOP1Scene5
        '
        Me.hsbOP1Scene5.Location = New System.Drawing.Point(29, 137)
        Me.hsbOP1Scene5.Maximum = 109
        Me.hsbOP1Scene5.Name = "hsbOP1Scene5"
        Me.hsbOP1Scene5.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene5.TabIndex = 30
        '
        'hsbOP1Scene4
        '
        Me.hsbOP1Scene4.Location = New System.Drawing.Point(29, 110)
        Me.hsbOP1Scene4.Maximum = 109
        Me.hsbOP1Scene4.Name = "hsbOP1Scene4"
        Me.hsbOP1Scene4.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene4.TabIndex = 29
        '
        'hsbOP1Scene3
        '
        Me.hsbOP1Scene3.Location = New System.Drawing.Point(29, 83)
        Me.hsbOP1Scene3.Maximum = 109
        Me.hsbOP1Scene3.Name = "hsbOP1Scene3"
        Me.hsbOP1Scene3.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene3.TabIndex = 28
        '
        'hsbOP1Scene2
        '
        Me.hsbOP1Scene2.Location = New System.Drawing.Point(29, 56)
        Me.hsbOP1Scene2.Maximum = 109
        Me.hsbOP1Scene2.Name = "hsbOP1Scene2"
        Me.hsbOP1Scene2.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene2.TabIndex = 27
        '
        'hsbOP1Scene1
        '
        Me.hsbOP1Scene1.Location = New System.Drawing.Point(29, 29)
        Me.hsbOP1Scene1.Maximum = 109
        Me.hsbOP1Scene1.Name = "hsbOP1Scene1"
        Me.hsbOP1Scene1.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1Scene1.TabIndex = 26
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Silver
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(72, 16)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(94, 25)
        Me.Label69.TabIndex = 24
        Me.Label69.Text = "Output 1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Bus Type"
        '
        'rbQS200
        '
        Me.rbQS200.AutoSize = True
        Me.rbQS200.Location = New System.Drawing.Point(156, 21)
        Me.rbQS200.Name = "rbQS200"
        Me.rbQS200.Size = New System.Drawing.Size(50, 17)
        Me.rbQS200.TabIndex = 2
        Me.rbQS200.TabStop = True
        Me.rbQS200.Text = "SBus"
        Me.rbQS200.UseVisualStyleBackColor = True
        '
        'rbDMX
        '
        Me.rbDMX.AutoSize = True
        Me.rbDMX.Location = New System.Drawing.Point(214, 21)
        Me.rbDMX.Name = "rbDMX"
        Me.rbDMX.Size = New System.Drawing.Size(58, 17)
        Me.rbDMX.TabIndex = 1
        Me.rbDMX.TabStop = True
        Me.rbDMX.Text = "QS512"
        Me.rbDMX.UseVisualStyleBackColor = True
        '
        'rbMerlin
        '
        Me.rbMerlin.AutoSize = True
        Me.rbMerlin.Location = New System.Drawing.Point(95, 21)
        Me.rbMerlin.Name = "rbMerlin"
        Me.rbMerlin.Size = New System.Drawing.Size(52, 17)
        Me.rbMerlin.TabIndex = 3
        Me.rbMerlin.TabStop = True
        Me.rbMerlin.Text = "MBus"
        Me.rbMerlin.UseVisualStyleBackColor = True
        '
        'ControlPannel_01_01g
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbDMX)
        Me.Controls.Add(Me.rbMerlin)
        Me.Controls.Add(Me.rbQS200)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ControlPannel_01_01g"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.TabControl1.ResumeLayout(False)
        Me.Address.ResumeLayout(False)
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
