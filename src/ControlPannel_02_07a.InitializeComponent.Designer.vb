Partial Class ControlPannel_02_07a
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Relay1BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay8BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay7BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay6BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay5BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay4BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay3BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay2BankAddress = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.AllRelaysUseSameBankAddress = New System.Windows.Forms.CheckBox
        Me.LCM_Address = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._8WayTickBox1 = New _8WayTickBox
        Me._8WayTickBox4 = New _8WayTickBox
        Me._8WayTickBox2 = New _8WayTickBox
        Me._8WayTickBox8 = New _8WayTickBox
        Me._8WayTickBox7 = New _8WayTickBox
        Me._8WayTickBox3 = New _8WayTickBox
        Me._8WayTickBox6 = New _8WayTickBox
        Me._8WayTickBox5 = New _8WayTickBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Relay8StartupNoData = New _3WayTickBox
        Me.Relay7StartupNoData = New _3WayTickBox
        Me.Relay6StartupNoData = New _3WayTickBox
        Me.Relay5StartupNoData = New _3WayTickBox
        Me.Relay4StartupNoData = New _3WayTickBox
        Me.Relay3StartupNoData = New _3WayTickBox
        Me.Relay2StartupNoData = New _3WayTickBox
        Me.Relay1StartupNoData = New _3WayTickBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Relay8RunningNoData = New _3WayTickBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Relay7RunningNoData = New _3WayTickBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Relay6RunningNoData = New _3WayTickBox
        Me.Relay5RunningNoData = New _3WayTickBox
        Me.Relay4RunningNoData = New _3WayTickBox
        Me.Relay3RunningNoData = New _3WayTickBox
        Me.Relay2RunningNoData = New _3WayTickBox
        Me.Relay1RunningNoData = New _3WayTickBox
        Me.LossOfDataAtStartupMatchOutput1 = New System.Windows.Forms.CheckBox
        Me.LossOfDataWhenRunningMatchOutput1 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.gbDimmingAddress = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.chkSelectCurtainD = New System.Windows.Forms.CheckBox
        Me.chkSelectCurtainC = New System.Windows.Forms.CheckBox
        Me.chkSelectCurtainB = New System.Windows.Forms.CheckBox
        Me.chkSelectCurtainA = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Relay2DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay8DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay7DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay6DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay5DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay4DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay3DimAddress = New System.Windows.Forms.NumericUpDown
        Me.Relay1DimAddress = New System.Windows.Forms.NumericUpDown
        Me.rbSwitching = New System.Windows.Forms.RadioButton
        Me.rbDimming = New System.Windows.Forms.RadioButton
        Me.TabBox = New System.Windows.Forms.TabControl
        Me.TabPage_Address = New System.Windows.Forms.TabPage
        Me.gbDMX_Address = New System.Windows.Forms.GroupBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Relay_DMX_Address_2 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_8 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_7 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_6 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_5 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_4 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_3 = New System.Windows.Forms.NumericUpDown
        Me.Relay_DMX_Address_1 = New System.Windows.Forms.NumericUpDown
        Me.TabPage_LossOfData = New System.Windows.Forms.TabPage
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TabPage_SwitchingLevels = New System.Windows.Forms.TabPage
        Me.gbRelayOffLevel = New System.Windows.Forms.GroupBox
        Me.lbOP8_RelayOFF = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbOP7_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP1_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.lbOP6_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP2_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.lbOP5_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP3_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.lbOP4_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP4_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.lbOP3_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP5_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.lbOP2_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP6_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.lbOP1_RelayOFF = New System.Windows.Forms.Label
        Me.hsbOP7_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.hsbOP8_RelayOFF = New System.Windows.Forms.HScrollBar
        Me.gbRelayOnLevel = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbOP8_RelayON = New System.Windows.Forms.Label
        Me.lbOP7_RelayON = New System.Windows.Forms.Label
        Me.lbOP6_RelayON = New System.Windows.Forms.Label
        Me.lbOP5_RelayON = New System.Windows.Forms.Label
        Me.lbOP4_RelayON = New System.Windows.Forms.Label
        Me.lbOP3_RelayON = New System.Windows.Forms.Label
        Me.lbOP2_RelayON = New System.Windows.Forms.Label
        Me.lbOP1_RelayON = New System.Windows.Forms.Label
        Me.hsbOP8_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP7_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP6_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP5_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP4_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP3_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP2_RelayON = New System.Windows.Forms.HScrollBar
        Me.hsbOP1_RelayON = New System.Windows.Forms.HScrollBar
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TabPage_CurtainControl = New System.Windows.Forms.TabPage
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.nudDirectionDelayD = New System.Windows.Forms.NumericUpDown
        Me.nudMotorRunD = New System.Windows.Forms.NumericUpDown
        Me.nudDirectionDelayC = New System.Windows.Forms.NumericUpDown
        Me.nudMotorRunC = New System.Windows.Forms.NumericUpDown
        Me.nudDirectionDelayB = New System.Windows.Forms.NumericUpDown
        Me.nudMotorRunB = New System.Windows.Forms.NumericUpDown
        Me.nudDirectionDelayA = New System.Windows.Forms.NumericUpDown
        Me.nudMotorRunA = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.rbDMX = New System.Windows.Forms.RadioButton
        CType(Me.Relay1BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay8BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay7BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay6BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay5BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay4BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay3BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay2BankAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LCM_Address.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.gbDimmingAddress.SuspendLayout()
        CType(Me.Relay2DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay8DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay7DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay6DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay5DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay4DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay3DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay1DimAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabBox.SuspendLayout()
        Me.TabPage_Address.SuspendLayout()
        Me.gbDMX_Address.SuspendLayout()
        CType(Me.Relay_DMX_Address_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Relay_DMX_Address_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_LossOfData.SuspendLayout()
        Me.TabPage_SwitchingLevels.SuspendLayout()
        Me.gbRelayOffLevel.SuspendLayout()
        Me.gbRelayOnLevel.SuspendLayout()
        Me.TabPage_CurtainControl.SuspendLayout()
        CType(Me.nudDirectionDelayD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMotorRunD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectionDelayC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMotorRunC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectionDelayB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMotorRunB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDirectionDelayA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMotorRunA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Relay1BankAddress
        '
        Me.Relay1BankAddress.Location = New System.Drawing.Point(6, 65)
        Me.Relay1BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay1BankAddress.Name = "Relay1BankAddress"
        Me.Relay1BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay1BankAddress.TabIndex = 8
        Me.Relay1BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay8BankAddress
        '
        Me.Relay8BankAddress.Location = New System.Drawing.Point(6, 268)
        Me.Relay8BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay8BankAddress.Name = "Relay8BankAddress"
        Me.Relay8BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay8BankAddress.TabIndex = 10
        Me.Relay8BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay7BankAddress
        '
        Me.Relay7BankAddress.Location = New System.Drawing.Point(6, 239)
        Me.Relay7BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay7BankAddress.Name = "Relay7BankAddress"
        Me.Relay7BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay7BankAddress.TabIndex = 11
        Me.Relay7BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay6BankAddress
        '
        Me.Relay6BankAddress.Location = New System.Drawing.Point(6, 210)
        Me.Relay6BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay6BankAddress.Name = "Relay6BankAddress"
        Me.Relay6BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay6BankAddress.TabIndex = 12
        Me.Relay6BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay5BankAddress
        '
        Me.Relay5BankAddress.Location = New System.Drawing.Point(6, 181)
        Me.Relay5BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay5BankAddress.Name = "Relay5BankAddress"
        Me.Relay5BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay5BankAddress.TabIndex = 13
        Me.Relay5BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay4BankAddress
        '
        Me.Relay4BankAddress.Location = New System.Drawing.Point(6, 152)
        Me.Relay4BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay4BankAddress.Name = "Relay4BankAddress"
        Me.Relay4BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay4BankAddress.TabIndex = 14
        Me.Relay4BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay3BankAddress
        '
        Me.Relay3BankAddress.Location = New System.Drawing.Point(6, 123)
        Me.Relay3BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay3BankAddress.Name = "Relay3BankAddress"
        Me.Relay3BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay3BankAddress.TabIndex = 15
        Me.Relay3BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay2BankAddress
        '
        Me.Relay2BankAddress.Location = New System.Drawing.Point(6, 94)
        Me.Relay2BankAddress.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Relay2BankAddress.Name = "Relay2BankAddress"
        Me.Relay2BankAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay2BankAddress.TabIndex = 16
        Me.Relay2BankAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 277)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 16)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Output 8"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 16)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Output 7"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 219)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Output 6"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(15, 190)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Output 5"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(15, 161)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Output 4"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 132)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 16)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Output 3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Silver
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(15, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 16)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Output 2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(15, 74)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 16)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Output 1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(27, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 16)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "Loss of data at startup"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 16)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Loss of data when running"
        '
        'AllRelaysUseSameBankAddress
        '
        Me.AllRelaysUseSameBankAddress.AutoSize = True
        Me.AllRelaysUseSameBankAddress.BackColor = System.Drawing.Color.Silver
        Me.AllRelaysUseSameBankAddress.Location = New System.Drawing.Point(527, 20)
        Me.AllRelaysUseSameBankAddress.Name = "AllRelaysUseSameBankAddress"
        Me.AllRelaysUseSameBankAddress.Size = New System.Drawing.Size(227, 17)
        Me.AllRelaysUseSameBankAddress.TabIndex = 59
        Me.AllRelaysUseSameBankAddress.Text = "Force all Relays to use same LCM Address"
        Me.AllRelaysUseSameBankAddress.UseVisualStyleBackColor = False
        '
        'LCM_Address
        '
        Me.LCM_Address.BackColor = System.Drawing.Color.Silver
        Me.LCM_Address.Controls.Add(Me.Label1)
        Me.LCM_Address.Controls.Add(Me.Relay2BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay1BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay8BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay7BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay6BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay5BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay4BankAddress)
        Me.LCM_Address.Controls.Add(Me.Relay3BankAddress)
        Me.LCM_Address.ForeColor = System.Drawing.Color.Black
        Me.LCM_Address.Location = New System.Drawing.Point(94, 2)
        Me.LCM_Address.Name = "LCM_Address"
        Me.LCM_Address.Size = New System.Drawing.Size(97, 302)
        Me.LCM_Address.TabIndex = 60
        Me.LCM_Address.TabStop = False
        Me.LCM_Address.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 16)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "LCM Address"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox1)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox4)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox2)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox8)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox7)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox3)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox6)
        Me.GroupBox2.Controls.Add(Me._8WayTickBox5)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(200, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(199, 302)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(165, 286)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "8"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(142, 286)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "7"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(119, 286)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "6"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(96, 286)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "5"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(73, 286)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "4"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(50, 286)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "3"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(27, 286)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 13)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 286)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 76
        Me.Label31.Text = "1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(165, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "8"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(142, 44)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "7"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(119, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "6"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(96, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "5"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(73, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(50, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Relay Number"
        '
        '_8WayTickBox1
        '
        Me._8WayTickBox1.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox1.HideText = False
        Me._8WayTickBox1.Location = New System.Drawing.Point(4, 65)
        Me._8WayTickBox1.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox1.Name = "_8WayTickBox1"
        Me._8WayTickBox1.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox1.Status = 1
        Me._8WayTickBox1.TabIndex = 0
        '
        '_8WayTickBox4
        '
        Me._8WayTickBox4.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox4.HideText = False
        Me._8WayTickBox4.Location = New System.Drawing.Point(4, 152)
        Me._8WayTickBox4.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox4.Name = "_8WayTickBox4"
        Me._8WayTickBox4.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox4.Status = 1
        Me._8WayTickBox4.TabIndex = 3
        '
        '_8WayTickBox2
        '
        Me._8WayTickBox2.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox2.HideText = False
        Me._8WayTickBox2.Location = New System.Drawing.Point(4, 94)
        Me._8WayTickBox2.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox2.Name = "_8WayTickBox2"
        Me._8WayTickBox2.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox2.Status = 1
        Me._8WayTickBox2.TabIndex = 1
        '
        '_8WayTickBox8
        '
        Me._8WayTickBox8.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox8.HideText = False
        Me._8WayTickBox8.Location = New System.Drawing.Point(5, 268)
        Me._8WayTickBox8.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox8.Name = "_8WayTickBox8"
        Me._8WayTickBox8.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox8.Status = 1
        Me._8WayTickBox8.TabIndex = 7
        '
        '_8WayTickBox7
        '
        Me._8WayTickBox7.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox7.HideText = False
        Me._8WayTickBox7.Location = New System.Drawing.Point(5, 239)
        Me._8WayTickBox7.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox7.Name = "_8WayTickBox7"
        Me._8WayTickBox7.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox7.Status = 1
        Me._8WayTickBox7.TabIndex = 6
        '
        '_8WayTickBox3
        '
        Me._8WayTickBox3.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox3.HideText = False
        Me._8WayTickBox3.Location = New System.Drawing.Point(4, 123)
        Me._8WayTickBox3.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox3.Name = "_8WayTickBox3"
        Me._8WayTickBox3.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox3.Status = 1
        Me._8WayTickBox3.TabIndex = 2
        '
        '_8WayTickBox6
        '
        Me._8WayTickBox6.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox6.HideText = False
        Me._8WayTickBox6.Location = New System.Drawing.Point(4, 210)
        Me._8WayTickBox6.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox6.Name = "_8WayTickBox6"
        Me._8WayTickBox6.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox6.Status = 1
        Me._8WayTickBox6.TabIndex = 5
        '
        '_8WayTickBox5
        '
        Me._8WayTickBox5.BackColor = System.Drawing.Color.Transparent
        Me._8WayTickBox5.HideText = False
        Me._8WayTickBox5.Location = New System.Drawing.Point(4, 181)
        Me._8WayTickBox5.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me._8WayTickBox5.Name = "_8WayTickBox5"
        Me._8WayTickBox5.Size = New System.Drawing.Size(177, 19)
        Me._8WayTickBox5.Status = 1
        Me._8WayTickBox5.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Silver
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Relay8StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay7StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay6StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay5StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay4StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay3StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay2StartupNoData)
        Me.GroupBox1.Controls.Add(Me.Relay1StartupNoData)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(94, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 302)
        Me.GroupBox1.TabIndex = 61
        Me.GroupBox1.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(56, 286)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 13)
        Me.Label38.TabIndex = 66
        Me.Label38.Text = "NC"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(56, 44)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = "NC"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(27, 286)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 13)
        Me.Label39.TabIndex = 65
        Me.Label39.Text = "Off"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(27, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 13)
        Me.Label33.TabIndex = 59
        Me.Label33.Text = "Off"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 286)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(21, 13)
        Me.Label40.TabIndex = 64
        Me.Label40.Text = "On"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 13)
        Me.Label34.TabIndex = 58
        Me.Label34.Text = "On"
        '
        'Relay8StartupNoData
        '
        Me.Relay8StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay8StartupNoData.HideText = False
        Me.Relay8StartupNoData.Location = New System.Drawing.Point(8, 268)
        Me.Relay8StartupNoData.Name = "Relay8StartupNoData"
        Me.Relay8StartupNoData.NothingStatus = True
        Me.Relay8StartupNoData.OffStatus = False
        Me.Relay8StartupNoData.OnStatus = False
        Me.Relay8StartupNoData.SetGetTime = 0
        Me.Relay8StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay8StartupNoData.TabIndex = 45
        '
        'Relay7StartupNoData
        '
        Me.Relay7StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay7StartupNoData.HideText = False
        Me.Relay7StartupNoData.Location = New System.Drawing.Point(8, 239)
        Me.Relay7StartupNoData.Name = "Relay7StartupNoData"
        Me.Relay7StartupNoData.NothingStatus = True
        Me.Relay7StartupNoData.OffStatus = False
        Me.Relay7StartupNoData.OnStatus = False
        Me.Relay7StartupNoData.SetGetTime = 0
        Me.Relay7StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay7StartupNoData.TabIndex = 44
        '
        'Relay6StartupNoData
        '
        Me.Relay6StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay6StartupNoData.HideText = False
        Me.Relay6StartupNoData.Location = New System.Drawing.Point(8, 210)
        Me.Relay6StartupNoData.Name = "Relay6StartupNoData"
        Me.Relay6StartupNoData.NothingStatus = True
        Me.Relay6StartupNoData.OffStatus = False
        Me.Relay6StartupNoData.OnStatus = False
        Me.Relay6StartupNoData.SetGetTime = 0
        Me.Relay6StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay6StartupNoData.TabIndex = 43
        '
        'Relay5StartupNoData
        '
        Me.Relay5StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay5StartupNoData.HideText = False
        Me.Relay5StartupNoData.Location = New System.Drawing.Point(8, 181)
        Me.Relay5StartupNoData.Name = "Relay5StartupNoData"
        Me.Relay5StartupNoData.NothingStatus = True
        Me.Relay5StartupNoData.OffStatus = False
        Me.Relay5StartupNoData.OnStatus = False
        Me.Relay5StartupNoData.SetGetTime = 0
        Me.Relay5StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay5StartupNoData.TabIndex = 42
        '
        'Relay4StartupNoData
        '
        Me.Relay4StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay4StartupNoData.HideText = False
        Me.Relay4StartupNoData.Location = New System.Drawing.Point(8, 152)
        Me.Relay4StartupNoData.Name = "Relay4StartupNoData"
        Me.Relay4StartupNoData.NothingStatus = True
        Me.Relay4StartupNoData.OffStatus = False
        Me.Relay4StartupNoData.OnStatus = False
        Me.Relay4StartupNoData.SetGetTime = 0
        Me.Relay4StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay4StartupNoData.TabIndex = 41
        '
        'Relay3StartupNoData
        '
        Me.Relay3StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay3StartupNoData.HideText = False
        Me.Relay3StartupNoData.Location = New System.Drawing.Point(8, 123)
        Me.Relay3StartupNoData.Name = "Relay3StartupNoData"
        Me.Relay3StartupNoData.NothingStatus = True
        Me.Relay3StartupNoData.OffStatus = False
        Me.Relay3StartupNoData.OnStatus = False
        Me.Relay3StartupNoData.SetGetTime = 0
        Me.Relay3StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay3StartupNoData.TabIndex = 40
        '
        'Relay2StartupNoData
        '
        Me.Relay2StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay2StartupNoData.HideText = False
        Me.Relay2StartupNoData.Location = New System.Drawing.Point(8, 94)
        Me.Relay2StartupNoData.Name = "Relay2StartupNoData"
        Me.Relay2StartupNoData.NothingStatus = True
        Me.Relay2StartupNoData.OffStatus = False
        Me.Relay2StartupNoData.OnStatus = False
        Me.Relay2StartupNoData.SetGetTime = 0
        Me.Relay2StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay2StartupNoData.TabIndex = 39
        '
        'Relay1StartupNoData
        '
        Me.Relay1StartupNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay1StartupNoData.HideText = False
        Me.Relay1StartupNoData.Location = New System.Drawing.Point(8, 65)
        Me.Relay1StartupNoData.Name = "Relay1StartupNoData"
        Me.Relay1StartupNoData.NothingStatus = True
        Me.Relay1StartupNoData.OffStatus = False
        Me.Relay1StartupNoData.OnStatus = False
        Me.Relay1StartupNoData.SetGetTime = 0
        Me.Relay1StartupNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay1StartupNoData.TabIndex = 38
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(-121, 255)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(83, 20)
        Me.NumericUpDown1.TabIndex = 10
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Silver
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Relay8RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Relay7RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Relay6RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Relay5RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Relay4RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Relay3RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Relay2RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Relay1RunningNoData)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(300, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 302)
        Me.GroupBox3.TabIndex = 62
        Me.GroupBox3.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(53, 286)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(22, 13)
        Me.Label44.TabIndex = 72
        Me.Label44.Text = "NC"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(24, 286)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 13)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = "Off"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(3, 286)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 13)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "On"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(53, 44)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 13)
        Me.Label35.TabIndex = 63
        Me.Label35.Text = "NC"
        '
        'Relay8RunningNoData
        '
        Me.Relay8RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay8RunningNoData.HideText = False
        Me.Relay8RunningNoData.Location = New System.Drawing.Point(6, 268)
        Me.Relay8RunningNoData.Name = "Relay8RunningNoData"
        Me.Relay8RunningNoData.NothingStatus = True
        Me.Relay8RunningNoData.OffStatus = False
        Me.Relay8RunningNoData.OnStatus = False
        Me.Relay8RunningNoData.SetGetTime = 0
        Me.Relay8RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay8RunningNoData.TabIndex = 54
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(3, 286)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 13)
        Me.Label43.TabIndex = 67
        Me.Label43.Text = "On"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(24, 44)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 13)
        Me.Label36.TabIndex = 62
        Me.Label36.Text = "Off"
        '
        'Relay7RunningNoData
        '
        Me.Relay7RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay7RunningNoData.HideText = False
        Me.Relay7RunningNoData.Location = New System.Drawing.Point(6, 239)
        Me.Relay7RunningNoData.Name = "Relay7RunningNoData"
        Me.Relay7RunningNoData.NothingStatus = True
        Me.Relay7RunningNoData.OffStatus = False
        Me.Relay7RunningNoData.OnStatus = False
        Me.Relay7RunningNoData.SetGetTime = 0
        Me.Relay7RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay7RunningNoData.TabIndex = 53
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 44)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 13)
        Me.Label37.TabIndex = 61
        Me.Label37.Text = "On"
        '
        'Relay6RunningNoData
        '
        Me.Relay6RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay6RunningNoData.HideText = False
        Me.Relay6RunningNoData.Location = New System.Drawing.Point(6, 210)
        Me.Relay6RunningNoData.Name = "Relay6RunningNoData"
        Me.Relay6RunningNoData.NothingStatus = True
        Me.Relay6RunningNoData.OffStatus = False
        Me.Relay6RunningNoData.OnStatus = False
        Me.Relay6RunningNoData.SetGetTime = 0
        Me.Relay6RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay6RunningNoData.TabIndex = 52
        '
        'Relay5RunningNoData
        '
        Me.Relay5RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay5RunningNoData.HideText = False
        Me.Relay5RunningNoData.Location = New System.Drawing.Point(6, 181)
        Me.Relay5RunningNoData.Name = "Relay5RunningNoData"
        Me.Relay5RunningNoData.NothingStatus = True
        Me.Relay5RunningNoData.OffStatus = False
        Me.Relay5RunningNoData.OnStatus = False
        Me.Relay5RunningNoData.SetGetTime = 0
        Me.Relay5RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay5RunningNoData.TabIndex = 51
        '
        'Relay4RunningNoData
        '
        Me.Relay4RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay4RunningNoData.HideText = False
        Me.Relay4RunningNoData.Location = New System.Drawing.Point(6, 152)
        Me.Relay4RunningNoData.Name = "Relay4RunningNoData"
        Me.Relay4RunningNoData.NothingStatus = True
        Me.Relay4RunningNoData.OffStatus = False
        Me.Relay4RunningNoData.OnStatus = False
        Me.Relay4RunningNoData.SetGetTime = 0
        Me.Relay4RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay4RunningNoData.TabIndex = 50
        '
        'Relay3RunningNoData
        '
        Me.Relay3RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay3RunningNoData.HideText = False
        Me.Relay3RunningNoData.Location = New System.Drawing.Point(6, 123)
        Me.Relay3RunningNoData.Name = "Relay3RunningNoData"
        Me.Relay3RunningNoData.NothingStatus = True
        Me.Relay3RunningNoData.OffStatus = False
        Me.Relay3RunningNoData.OnStatus = False
        Me.Relay3RunningNoData.SetGetTime = 0
        Me.Relay3RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay3RunningNoData.TabIndex = 49
        '
        'Relay2RunningNoData
        '
        Me.Relay2RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay2RunningNoData.HideText = False
        Me.Relay2RunningNoData.Location = New System.Drawing.Point(6, 94)
        Me.Relay2RunningNoData.Name = "Relay2RunningNoData"
        Me.Relay2RunningNoData.NothingStatus = True
        Me.Relay2RunningNoData.OffStatus = False
        Me.Relay2RunningNoData.OnStatus = False
        Me.Relay2RunningNoData.SetGetTime = 0
        Me.Relay2RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay2RunningNoData.TabIndex = 48
        '
        'Relay1RunningNoData
        '
        Me.Relay1RunningNoData.BackColor = System.Drawing.Color.Transparent
        Me.Relay1RunningNoData.HideText = False
        Me.Relay1RunningNoData.Location = New System.Drawing.Point(6, 65)
        Me.Relay1RunningNoData.Name = "Relay1RunningNoData"
        Me.Relay1RunningNoData.NothingStatus = True
        Me.Relay1RunningNoData.OffStatus = False
        Me.Relay1RunningNoData.OnStatus = False
        Me.Relay1RunningNoData.SetGetTime = 0
        Me.Relay1RunningNoData.Size = New System.Drawing.Size(193, 36)
        Me.Relay1RunningNoData.TabIndex = 47
        '
        'LossOfDataAtStartupMatchOutput1
        '
        Me.LossOfDataAtStartupMatchOutput1.AutoSize = True
        Me.LossOfDataAtStartupMatchOutput1.BackColor = System.Drawing.Color.Silver
        Me.LossOfDataAtStartupMatchOutput1.Location = New System.Drawing.Point(563, 42)
        Me.LossOfDataAtStartupMatchOutput1.Name = "LossOfDataAtStartupMatchOutput1"
        Me.LossOfDataAtStartupMatchOutput1.Size = New System.Drawing.Size(282, 17)
        Me.LossOfDataAtStartupMatchOutput1.TabIndex = 63
        Me.LossOfDataAtStartupMatchOutput1.Text = "Force loss of data at startup settings to match output 1"
        Me.LossOfDataAtStartupMatchOutput1.UseVisualStyleBackColor = False
        '
        'LossOfDataWhenRunningMatchOutput1
        '
        Me.LossOfDataWhenRunningMatchOutput1.AutoSize = True
        Me.LossOfDataWhenRunningMatchOutput1.BackColor = System.Drawing.Color.Silver
        Me.LossOfDataWhenRunningMatchOutput1.Location = New System.Drawing.Point(563, 19)
        Me.LossOfDataWhenRunningMatchOutput1.Name = "LossOfDataWhenRunningMatchOutput1"
        Me.LossOfDataWhenRunningMatchOutput1.Size = New System.Drawing.Size(302, 17)
        Me.LossOfDataWhenRunningMatchOutput1.TabIndex = 64
        Me.LossOfDataWhenRunningMatchOutput1.Text = "Force loss of data when running settings to match output 1"
        Me.LossOfDataWhenRunningMatchOutput1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(522, 288)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "NC = No Change"
        '
        'gbDimmingAddress
        '
        Me.gbDimmingAddress.Controls.Add(Me.Label65)
        Me.gbDimmingAddress.Controls.Add(Me.Label64)
        Me.gbDimmingAddress.Controls.Add(Me.Label63)
        Me.gbDimmingAddress.Controls.Add(Me.chkSelectCurtainD)
        Me.gbDimmingAddress.Controls.Add(Me.chkSelectCurtainC)
        Me.gbDimmingAddress.Controls.Add(Me.chkSelectCurtainB)
        Me.gbDimmingAddress.Controls.Add(Me.chkSelectCurtainA)
        Me.gbDimmingAddress.Controls.Add(Me.Label41)
        Me.gbDimmingAddress.Controls.Add(Me.Relay2DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay8DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay7DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay6DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay5DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay4DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay3DimAddress)
        Me.gbDimmingAddress.Controls.Add(Me.Relay1DimAddress)
        Me.gbDimmingAddress.Location = New System.Drawing.Point(94, 2)
        Me.gbDimmingAddress.Name = "gbDimmingAddress"
        Me.gbDimmingAddress.Size = New System.Drawing.Size(288, 301)
        Me.gbDimmingAddress.TabIndex = 67
        Me.gbDimmingAddress.TabStop = False
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label65.Location = New System.Drawing.Point(5, 235)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(278, 1)
        Me.Label65.TabIndex = 70
        Me.Label65.Text = "Label65"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label64.Location = New System.Drawing.Point(5, 177)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(278, 1)
        Me.Label64.TabIndex = 69
        Me.Label64.Text = "Label64"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label63.Location = New System.Drawing.Point(5, 119)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(278, 1)
        Me.Label63.TabIndex = 68
        Me.Label63.Text = "Label63"
        '
        'chkSelectCurtainD
        '
        Me.chkSelectCurtainD.AutoSize = True
        Me.chkSelectCurtainD.Location = New System.Drawing.Point(136, 253)
        Me.chkSelectCurtainD.Name = "chkSelectCurtainD"
        Me.chkSelectCurtainD.Size = New System.Drawing.Size(106, 17)
        Me.chkSelectCurtainD.TabIndex = 66
        Me.chkSelectCurtainD.Text = "Curtain Control D"
        Me.chkSelectCurtainD.UseVisualStyleBackColor = True
        '
        'chkSelectCurtainC
        '
        Me.chkSelectCurtainC.AutoSize = True
        Me.chkSelectCurtainC.Location = New System.Drawing.Point(136, 195)
        Me.chkSelectCurtainC.Name = "chkSelectCurtainC"
        Me.chkSelectCurtainC.Size = New System.Drawing.Size(105, 17)
        Me.chkSelectCurtainC.TabIndex = 65
        Me.chkSelectCurtainC.Text = "Curtain Control C"
        Me.chkSelectCurtainC.UseVisualStyleBackColor = True
        '
        'chkSelectCurtainB
        '
        Me.chkSelectCurtainB.AutoSize = True
        Me.chkSelectCurtainB.Location = New System.Drawing.Point(136, 137)
        Me.chkSelectCurtainB.Name = "chkSelectCurtainB"
        Me.chkSelectCurtainB.Size = New System.Drawing.Size(105, 17)
        Me.chkSelectCurtainB.TabIndex = 64
        Me.chkSelectCurtainB.Text = "Curtain Control B"
        Me.chkSelectCurtainB.UseVisualStyleBackColor = True
        '
        'chkSelectCurtainA
        '
        Me.chkSelectCurtainA.AutoSize = True
        Me.chkSelectCurtainA.Location = New System.Drawing.Point(136, 79)
        Me.chkSelectCurtainA.Name = "chkSelectCurtainA"
        Me.chkSelectCurtainA.Size = New System.Drawing.Size(105, 17)
        Me.chkSelectCurtainA.TabIndex = 63
        Me.chkSelectCurtainA.Text = "Curtain Control A"
        Me.chkSelectCurtainA.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(21, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(94, 16)
        Me.Label41.TabIndex = 62
        Me.Label41.Text = "SBus Address"
        '
        'Relay2DimAddress
        '
        Me.Relay2DimAddress.Location = New System.Drawing.Point(37, 94)
        Me.Relay2DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay2DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay2DimAddress.Name = "Relay2DimAddress"
        Me.Relay2DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay2DimAddress.TabIndex = 16
        Me.Relay2DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay8DimAddress
        '
        Me.Relay8DimAddress.Location = New System.Drawing.Point(37, 268)
        Me.Relay8DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay8DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay8DimAddress.Name = "Relay8DimAddress"
        Me.Relay8DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay8DimAddress.TabIndex = 15
        Me.Relay8DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay7DimAddress
        '
        Me.Relay7DimAddress.Location = New System.Drawing.Point(37, 239)
        Me.Relay7DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay7DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay7DimAddress.Name = "Relay7DimAddress"
        Me.Relay7DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay7DimAddress.TabIndex = 14
        Me.Relay7DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay6DimAddress
        '
        Me.Relay6DimAddress.Location = New System.Drawing.Point(37, 210)
        Me.Relay6DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay6DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay6DimAddress.Name = "Relay6DimAddress"
        Me.Relay6DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay6DimAddress.TabIndex = 13
        Me.Relay6DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay5DimAddress
        '
        Me.Relay5DimAddress.Location = New System.Drawing.Point(37, 181)
        Me.Relay5DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay5DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay5DimAddress.Name = "Relay5DimAddress"
        Me.Relay5DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay5DimAddress.TabIndex = 12
        Me.Relay5DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay4DimAddress
        '
        Me.Relay4DimAddress.Location = New System.Drawing.Point(37, 152)
        Me.Relay4DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay4DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay4DimAddress.Name = "Relay4DimAddress"
        Me.Relay4DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay4DimAddress.TabIndex = 11
        Me.Relay4DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay3DimAddress
        '
        Me.Relay3DimAddress.Location = New System.Drawing.Point(37, 123)
        Me.Relay3DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay3DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay3DimAddress.Name = "Relay3DimAddress"
        Me.Relay3DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay3DimAddress.TabIndex = 10
        Me.Relay3DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay1DimAddress
        '
        Me.Relay1DimAddress.Location = New System.Drawing.Point(37, 65)
        Me.Relay1DimAddress.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Relay1DimAddress.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay1DimAddress.Name = "Relay1DimAddress"
        Me.Relay1DimAddress.Size = New System.Drawing.Size(83, 20)
        Me.Relay1DimAddress.TabIndex = 9
        Me.Relay1DimAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rbSwitching
        '
        Me.rbSwitching.AutoSize = True
        Me.rbSwitching.Location = New System.Drawing.Point(107, 23)
        Me.rbSwitching.Name = "rbSwitching"
        Me.rbSwitching.Size = New System.Drawing.Size(108, 17)
        Me.rbSwitching.TabIndex = 68
        Me.rbSwitching.Text = "Switching System"
        Me.rbSwitching.UseVisualStyleBackColor = True
        '
        'rbDimming
        '
        Me.rbDimming.AutoSize = True
        Me.rbDimming.Checked = True
        Me.rbDimming.Location = New System.Drawing.Point(216, 23)
        Me.rbDimming.Name = "rbDimming"
        Me.rbDimming.Size = New System.Drawing.Size(50, 17)
        Me.rbDimming.TabIndex = 69
        Me.rbDimming.TabStop = True
        Me.rbDimming.Text = "SBus"
        Me.rbDimming.UseVisualStyleBackColor = True
        '
        'TabBox
        '
        Me.TabBox.Controls.Add(Me.TabPage_Address)
        Me.TabBox.Controls.Add(Me.TabPage_LossOfData)
        Me.TabBox.Controls.Add(Me.TabPage_SwitchingLevels)
        Me.TabBox.Controls.Add(Me.TabPage_CurtainControl)
        Me.TabBox.Location = New System.Drawing.Point(3, 70)
        Me.TabBox.Name = "TabBox"
        Me.TabBox.SelectedIndex = 0
        Me.TabBox.Size = New System.Drawing.Size(976, 336)
        Me.TabBox.TabIndex = 70
        '
        'TabPage_Address
        '
        Me.TabPage_Address.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Address.Controls.Add(Me.GroupBox2)
        Me.TabPage_Address.Controls.Add(Me.Label21)
        Me.TabPage_Address.Controls.Add(Me.Label14)
        Me.TabPage_Address.Controls.Add(Me.Label15)
        Me.TabPage_Address.Controls.Add(Me.Label16)
        Me.TabPage_Address.Controls.Add(Me.AllRelaysUseSameBankAddress)
        Me.TabPage_Address.Controls.Add(Me.Label17)
        Me.TabPage_Address.Controls.Add(Me.Label20)
        Me.TabPage_Address.Controls.Add(Me.Label18)
        Me.TabPage_Address.Controls.Add(Me.Label19)
        Me.TabPage_Address.Controls.Add(Me.gbDMX_Address)
        Me.TabPage_Address.Controls.Add(Me.LCM_Address)
        Me.TabPage_Address.Controls.Add(Me.gbDimmingAddress)
        Me.TabPage_Address.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Address.Name = "TabPage_Address"
        Me.TabPage_Address.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Address.Size = New System.Drawing.Size(968, 310)
        Me.TabPage_Address.TabIndex = 0
        Me.TabPage_Address.Text = "Address"
        '
        'gbDMX_Address
        '
        Me.gbDMX_Address.Controls.Add(Me.Label81)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_2)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_8)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_7)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_6)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_5)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_4)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_3)
        Me.gbDMX_Address.Controls.Add(Me.Relay_DMX_Address_1)
        Me.gbDMX_Address.Location = New System.Drawing.Point(94, 2)
        Me.gbDMX_Address.Name = "gbDMX_Address"
        Me.gbDMX_Address.Size = New System.Drawing.Size(169, 301)
        Me.gbDMX_Address.TabIndex = 71
        Me.gbDMX_Address.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(21, 16)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(102, 16)
        Me.Label81.TabIndex = 62
        Me.Label81.Text = "QS512 Address"
        '
        'Relay_DMX_Address_2
        '
        Me.Relay_DMX_Address_2.Location = New System.Drawing.Point(37, 94)
        Me.Relay_DMX_Address_2.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_2.Name = "Relay_DMX_Address_2"
        Me.Relay_DMX_Address_2.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_2.TabIndex = 16
        Me.Relay_DMX_Address_2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_8
        '
        Me.Relay_DMX_Address_8.Location = New System.Drawing.Point(37, 268)
        Me.Relay_DMX_Address_8.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_8.Name = "Relay_DMX_Address_8"
        Me.Relay_DMX_Address_8.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_8.TabIndex = 15
        Me.Relay_DMX_Address_8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_7
        '
        Me.Relay_DMX_Address_7.Location = New System.Drawing.Point(37, 239)
        Me.Relay_DMX_Address_7.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_7.Name = "Relay_DMX_Address_7"
        Me.Relay_DMX_Address_7.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_7.TabIndex = 14
        Me.Relay_DMX_Address_7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_6
        '
        Me.Relay_DMX_Address_6.Location = New System.Drawing.Point(37, 210)
        Me.Relay_DMX_Address_6.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_6.Name = "Relay_DMX_Address_6"
        Me.Relay_DMX_Address_6.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_6.TabIndex = 13
        Me.Relay_DMX_Address_6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_5
        '
        Me.Relay_DMX_Address_5.Location = New System.Drawing.Point(37, 181)
        Me.Relay_DMX_Address_5.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_5.Name = "Relay_DMX_Address_5"
        Me.Relay_DMX_Address_5.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_5.TabIndex = 12
        Me.Relay_DMX_Address_5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_4
        '
        Me.Relay_DMX_Address_4.Location = New System.Drawing.Point(37, 152)
        Me.Relay_DMX_Address_4.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_4.Name = "Relay_DMX_Address_4"
        Me.Relay_DMX_Address_4.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_4.TabIndex = 11
        Me.Relay_DMX_Address_4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_3
        '
        Me.Relay_DMX_Address_3.Location = New System.Drawing.Point(37, 123)
        Me.Relay_DMX_Address_3.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_3.Name = "Relay_DMX_Address_3"
        Me.Relay_DMX_Address_3.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_3.TabIndex = 10
        Me.Relay_DMX_Address_3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Relay_DMX_Address_1
        '
        Me.Relay_DMX_Address_1.Location = New System.Drawing.Point(37, 65)
        Me.Relay_DMX_Address_1.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.Relay_DMX_Address_1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Relay_DMX_Address_1.Name = "Relay_DMX_Address_1"
        Me.Relay_DMX_Address_1.Size = New System.Drawing.Size(83, 20)
        Me.Relay_DMX_Address_1.TabIndex = 9
        Me.Relay_DMX_Address_1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage_LossOfData
        '
        Me.TabPage_LossOfData.BackColor = System.Drawing.Color.Silver
        Me.TabPage_LossOfData.Controls.Add(Me.Label42)
        Me.TabPage_LossOfData.Controls.Add(Me.Label47)
        Me.TabPage_LossOfData.Controls.Add(Me.Label3)
        Me.TabPage_LossOfData.Controls.Add(Me.Label53)
        Me.TabPage_LossOfData.Controls.Add(Me.LossOfDataAtStartupMatchOutput1)
        Me.TabPage_LossOfData.Controls.Add(Me.Label48)
        Me.TabPage_LossOfData.Controls.Add(Me.LossOfDataWhenRunningMatchOutput1)
        Me.TabPage_LossOfData.Controls.Add(Me.Label52)
        Me.TabPage_LossOfData.Controls.Add(Me.Label49)
        Me.TabPage_LossOfData.Controls.Add(Me.Label51)
        Me.TabPage_LossOfData.Controls.Add(Me.GroupBox3)
        Me.TabPage_LossOfData.Controls.Add(Me.Label50)
        Me.TabPage_LossOfData.Controls.Add(Me.GroupBox1)
        Me.TabPage_LossOfData.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_LossOfData.Name = "TabPage_LossOfData"
        Me.TabPage_LossOfData.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_LossOfData.Size = New System.Drawing.Size(968, 310)
        Me.TabPage_LossOfData.TabIndex = 1
        Me.TabPage_LossOfData.Text = "Loss of data actions"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Silver
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(15, 74)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 16)
        Me.Label42.TabIndex = 78
        Me.Label42.Text = "Output 1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Silver
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(15, 277)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 16)
        Me.Label47.TabIndex = 71
        Me.Label47.Text = "Output 8"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Silver
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(15, 132)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(56, 16)
        Me.Label53.TabIndex = 76
        Me.Label53.Text = "Output 3"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Silver
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(15, 248)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 16)
        Me.Label48.TabIndex = 72
        Me.Label48.Text = "Output 7"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Silver
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(15, 161)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 16)
        Me.Label52.TabIndex = 75
        Me.Label52.Text = "Output 4"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Silver
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(15, 219)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 16)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "Output 6"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Silver
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(15, 102)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 16)
        Me.Label51.TabIndex = 77
        Me.Label51.Text = "Output 2"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Silver
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(15, 190)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 16)
        Me.Label50.TabIndex = 74
        Me.Label50.Text = "Output 5"
        '
        'TabPage_SwitchingLevels
        '
        Me.TabPage_SwitchingLevels.BackColor = System.Drawing.Color.Silver
        Me.TabPage_SwitchingLevels.Controls.Add(Me.gbRelayOffLevel)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.gbRelayOnLevel)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label54)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label55)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label61)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label56)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label60)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label57)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label59)
        Me.TabPage_SwitchingLevels.Controls.Add(Me.Label58)
        Me.TabPage_SwitchingLevels.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_SwitchingLevels.Name = "TabPage_SwitchingLevels"
        Me.TabPage_SwitchingLevels.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_SwitchingLevels.Size = New System.Drawing.Size(968, 310)
        Me.TabPage_SwitchingLevels.TabIndex = 2
        Me.TabPage_SwitchingLevels.Text = "Relay Switching Levels"
        '
        'gbRelayOffLevel
        '
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP8_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.Label9)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP7_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP1_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP6_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP2_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP5_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP3_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP4_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP4_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP3_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP5_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP2_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP6_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.lbOP1_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP7_RelayOFF)
        Me.gbRelayOffLevel.Controls.Add(Me.hsbOP8_RelayOFF)
        Me.gbRelayOffLevel.Location = New System.Drawing.Point(313, 5)
        Me.gbRelayOffLevel.Name = "gbRelayOffLevel"
        Me.gbRelayOffLevel.Size = New System.Drawing.Size(200, 302)
        Me.gbRelayOffLevel.TabIndex = 88
        Me.gbRelayOffLevel.TabStop = False
        '
        'lbOP8_RelayOFF
        '
        Me.lbOP8_RelayOFF.AutoSize = True
        Me.lbOP8_RelayOFF.Location = New System.Drawing.Point(163, 274)
        Me.lbOP8_RelayOFF.Name = "lbOP8_RelayOFF"
        Me.lbOP8_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP8_RelayOFF.TabIndex = 75
        Me.lbOP8_RelayOFF.Text = "100"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 16)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Relay switch off level"
        '
        'lbOP7_RelayOFF
        '
        Me.lbOP7_RelayOFF.AutoSize = True
        Me.lbOP7_RelayOFF.Location = New System.Drawing.Point(163, 245)
        Me.lbOP7_RelayOFF.Name = "lbOP7_RelayOFF"
        Me.lbOP7_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP7_RelayOFF.TabIndex = 74
        Me.lbOP7_RelayOFF.Text = "100"
        '
        'hsbOP1_RelayOFF
        '
        Me.hsbOP1_RelayOFF.Location = New System.Drawing.Point(10, 71)
        Me.hsbOP1_RelayOFF.Maximum = 108
        Me.hsbOP1_RelayOFF.Minimum = 1
        Me.hsbOP1_RelayOFF.Name = "hsbOP1_RelayOFF"
        Me.hsbOP1_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1_RelayOFF.TabIndex = 60
        Me.hsbOP1_RelayOFF.Value = 1
        '
        'lbOP6_RelayOFF
        '
        Me.lbOP6_RelayOFF.AutoSize = True
        Me.lbOP6_RelayOFF.Location = New System.Drawing.Point(163, 216)
        Me.lbOP6_RelayOFF.Name = "lbOP6_RelayOFF"
        Me.lbOP6_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP6_RelayOFF.TabIndex = 73
        Me.lbOP6_RelayOFF.Text = "100"
        '
        'hsbOP2_RelayOFF
        '
        Me.hsbOP2_RelayOFF.Location = New System.Drawing.Point(10, 99)
        Me.hsbOP2_RelayOFF.Maximum = 108
        Me.hsbOP2_RelayOFF.Minimum = 1
        Me.hsbOP2_RelayOFF.Name = "hsbOP2_RelayOFF"
        Me.hsbOP2_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2_RelayOFF.TabIndex = 61
        Me.hsbOP2_RelayOFF.Value = 1
        '
        'lbOP5_RelayOFF
        '
        Me.lbOP5_RelayOFF.AutoSize = True
        Me.lbOP5_RelayOFF.Location = New System.Drawing.Point(163, 187)
        Me.lbOP5_RelayOFF.Name = "lbOP5_RelayOFF"
        Me.lbOP5_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP5_RelayOFF.TabIndex = 72
        Me.lbOP5_RelayOFF.Text = "100"
        '
        'hsbOP3_RelayOFF
        '
        Me.hsbOP3_RelayOFF.Location = New System.Drawing.Point(10, 129)
        Me.hsbOP3_RelayOFF.Maximum = 108
        Me.hsbOP3_RelayOFF.Minimum = 1
        Me.hsbOP3_RelayOFF.Name = "hsbOP3_RelayOFF"
        Me.hsbOP3_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3_RelayOFF.TabIndex = 62
        Me.hsbOP3_RelayOFF.Value = 1
        '
        'lbOP4_RelayOFF
        '
        Me.lbOP4_RelayOFF.AutoSize = True
        Me.lbOP4_RelayOFF.Location = New System.Drawing.Point(163, 158)
        Me.lbOP4_RelayOFF.Name = "lbOP4_RelayOFF"
        Me.lbOP4_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP4_RelayOFF.TabIndex = 71
        Me.lbOP4_RelayOFF.Text = "100"
        '
        'hsbOP4_RelayOFF
        '
        Me.hsbOP4_RelayOFF.Location = New System.Drawing.Point(10, 158)
        Me.hsbOP4_RelayOFF.Maximum = 108
        Me.hsbOP4_RelayOFF.Minimum = 1
        Me.hsbOP4_RelayOFF.Name = "hsbOP4_RelayOFF"
        Me.hsbOP4_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4_RelayOFF.TabIndex = 63
        Me.hsbOP4_RelayOFF.Value = 1
        '
        'lbOP3_RelayOFF
        '
        Me.lbOP3_RelayOFF.AutoSize = True
        Me.lbOP3_RelayOFF.Location = New System.Drawing.Point(163, 129)
        Me.lbOP3_RelayOFF.Name = "lbOP3_RelayOFF"
        Me.lbOP3_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP3_RelayOFF.TabIndex = 70
        Me.lbOP3_RelayOFF.Text = "100"
        '
        'hsbOP5_RelayOFF
        '
        Me.hsbOP5_RelayOFF.Location = New System.Drawing.Point(10, 187)
        Me.hsbOP5_RelayOFF.Maximum = 108
        Me.hsbOP5_RelayOFF.Minimum = 1
        Me.hsbOP5_RelayOFF.Name = "hsbOP5_RelayOFF"
        Me.hsbOP5_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP5_RelayOFF.TabIndex = 64
        Me.hsbOP5_RelayOFF.Value = 1
        '
        'lbOP2_RelayOFF
        '
        Me.lbOP2_RelayOFF.AutoSize = True
        Me.lbOP2_RelayOFF.Location = New System.Drawing.Point(163, 100)
        Me.lbOP2_RelayOFF.Name = "lbOP2_RelayOFF"
        Me.lbOP2_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP2_RelayOFF.TabIndex = 69
        Me.lbOP2_RelayOFF.Text = "100"
        '
        'hsbOP6_RelayOFF
        '
        Me.hsbOP6_RelayOFF.Location = New System.Drawing.Point(10, 216)
        Me.hsbOP6_RelayOFF.Maximum = 108
        Me.hsbOP6_RelayOFF.Minimum = 1
        Me.hsbOP6_RelayOFF.Name = "hsbOP6_RelayOFF"
        Me.hsbOP6_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP6_RelayOFF.TabIndex = 65
        Me.hsbOP6_RelayOFF.Value = 1
        '
        'lbOP1_RelayOFF
        '
        Me.lbOP1_RelayOFF.AutoSize = True
        Me.lbOP1_RelayOFF.Location = New System.Drawing.Point(163, 71)
        Me.lbOP1_RelayOFF.Name = "lbOP1_RelayOFF"
        Me.lbOP1_RelayOFF.Size = New System.Drawing.Size(25, 13)
        Me.lbOP1_RelayOFF.TabIndex = 68
        Me.lbOP1_RelayOFF.Text = "100"
        '
        'hsbOP7_RelayOFF
        '
        Me.hsbOP7_RelayOFF.Location = New System.Drawing.Point(10, 245)
        Me.hsbOP7_RelayOFF.Maximum = 108
        Me.hsbOP7_RelayOFF.Minimum = 1
        Me.hsbOP7_RelayOFF.Name = "hsbOP7_RelayOFF"
        Me.hsbOP7_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP7_RelayOFF.TabIndex = 66
        Me.hsbOP7_RelayOFF.Value = 1
        '
        'hsbOP8_RelayOFF
        '
        Me.hsbOP8_RelayOFF.Location = New System.Drawing.Point(10, 274)
        Me.hsbOP8_RelayOFF.Maximum = 108
        Me.hsbOP8_RelayOFF.Minimum = 1
        Me.hsbOP8_RelayOFF.Name = "hsbOP8_RelayOFF"
        Me.hsbOP8_RelayOFF.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP8_RelayOFF.TabIndex = 67
        Me.hsbOP8_RelayOFF.Value = 1
        '
        'gbRelayOnLevel
        '
        Me.gbRelayOnLevel.Controls.Add(Me.Label4)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP8_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP7_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP6_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP5_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP4_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP3_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP2_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.lbOP1_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP8_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP7_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP6_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP5_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP4_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP3_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP2_RelayON)
        Me.gbRelayOnLevel.Controls.Add(Me.hsbOP1_RelayON)
        Me.gbRelayOnLevel.Location = New System.Drawing.Point(94, 2)
        Me.gbRelayOnLevel.Name = "gbRelayOnLevel"
        Me.gbRelayOnLevel.Size = New System.Drawing.Size(200, 302)
        Me.gbRelayOnLevel.TabIndex = 87
        Me.gbRelayOnLevel.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 16)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Relay switch on level"
        '
        'lbOP8_RelayON
        '
        Me.lbOP8_RelayON.AutoSize = True
        Me.lbOP8_RelayON.Location = New System.Drawing.Point(161, 279)
        Me.lbOP8_RelayON.Name = "lbOP8_RelayON"
        Me.lbOP8_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP8_RelayON.TabIndex = 42
        Me.lbOP8_RelayON.Text = "100"
        '
        'lbOP7_RelayON
        '
        Me.lbOP7_RelayON.AutoSize = True
        Me.lbOP7_RelayON.Location = New System.Drawing.Point(161, 250)
        Me.lbOP7_RelayON.Name = "lbOP7_RelayON"
        Me.lbOP7_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP7_RelayON.TabIndex = 41
        Me.lbOP7_RelayON.Text = "100"
        '
        'lbOP6_RelayON
        '
        Me.lbOP6_RelayON.AutoSize = True
        Me.lbOP6_RelayON.Location = New System.Drawing.Point(161, 221)
        Me.lbOP6_RelayON.Name = "lbOP6_RelayON"
        Me.lbOP6_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP6_RelayON.TabIndex = 40
        Me.lbOP6_RelayON.Text = "100"
        '
        'lbOP5_RelayON
        '
        Me.lbOP5_RelayON.AutoSize = True
        Me.lbOP5_RelayON.Location = New System.Drawing.Point(161, 192)
        Me.lbOP5_RelayON.Name = "lbOP5_RelayON"
        Me.lbOP5_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP5_RelayON.TabIndex = 39
        Me.lbOP5_RelayON.Text = "100"
        '
        'lbOP4_RelayON
        '
        Me.lbOP4_RelayON.AutoSize = True
        Me.lbOP4_RelayON.Location = New System.Drawing.Point(161, 163)
        Me.lbOP4_RelayON.Name = "lbOP4_RelayON"
        Me.lbOP4_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP4_RelayON.TabIndex = 38
        Me.lbOP4_RelayON.Text = "100"
        '
        'lbOP3_RelayON
        '
        Me.lbOP3_RelayON.AutoSize = True
        Me.lbOP3_RelayON.Location = New System.Drawing.Point(161, 134)
        Me.lbOP3_RelayON.Name = "lbOP3_RelayON"
        Me.lbOP3_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP3_RelayON.TabIndex = 37
        Me.lbOP3_RelayON.Text = "100"
        '
        'lbOP2_RelayON
        '
        Me.lbOP2_RelayON.AutoSize = True
        Me.lbOP2_RelayON.Location = New System.Drawing.Point(161, 105)
        Me.lbOP2_RelayON.Name = "lbOP2_RelayON"
        Me.lbOP2_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP2_RelayON.TabIndex = 36
        Me.lbOP2_RelayON.Text = "100"
        '
        'lbOP1_RelayON
        '
        Me.lbOP1_RelayON.AutoSize = True
        Me.lbOP1_RelayON.Location = New System.Drawing.Point(161, 76)
        Me.lbOP1_RelayON.Name = "lbOP1_RelayON"
        Me.lbOP1_RelayON.Size = New System.Drawing.Size(25, 13)
        Me.lbOP1_RelayON.TabIndex = 35
        Me.lbOP1_RelayON.Text = "100"
        '
        'hsbOP8_RelayON
        '
        Me.hsbOP8_RelayON.Location = New System.Drawing.Point(8, 279)
        Me.hsbOP8_RelayON.Maximum = 108
        Me.hsbOP8_RelayON.Minimum = 1
        Me.hsbOP8_RelayON.Name = "hsbOP8_RelayON"
        Me.hsbOP8_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP8_RelayON.TabIndex = 34
        Me.hsbOP8_RelayON.Value = 1
        '
        'hsbOP7_RelayON
        '
        Me.hsbOP7_RelayON.Location = New System.Drawing.Point(8, 250)
        Me.hsbOP7_RelayON.Maximum = 108
        Me.hsbOP7_RelayON.Minimum = 1
        Me.hsbOP7_RelayON.Name = "hsbOP7_RelayON"
        Me.hsbOP7_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP7_RelayON.TabIndex = 33
        Me.hsbOP7_RelayON.Value = 1
        '
        'hsbOP6_RelayON
        '
        Me.hsbOP6_RelayON.Location = New System.Drawing.Point(8, 221)
        Me.hsbOP6_RelayON.Maximum = 108
        Me.hsbOP6_RelayON.Minimum = 1
        Me.hsbOP6_RelayON.Name = "hsbOP6_RelayON"
        Me.hsbOP6_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP6_RelayON.TabIndex = 32
        Me.hsbOP6_RelayON.Value = 1
        '
        'hsbOP5_RelayON
        '
        Me.hsbOP5_RelayON.Location = New System.Drawing.Point(8, 192)
        Me.hsbOP5_RelayON.Maximum = 108
        Me.hsbOP5_RelayON.Minimum = 1
        Me.hsbOP5_RelayON.Name = "hsbOP5_RelayON"
        Me.hsbOP5_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP5_RelayON.TabIndex = 31
        Me.hsbOP5_RelayON.Value = 1
        '
        'hsbOP4_RelayON
        '
        Me.hsbOP4_RelayON.Location = New System.Drawing.Point(8, 163)
        Me.hsbOP4_RelayON.Maximum = 108
        Me.hsbOP4_RelayON.Minimum = 1
        Me.hsbOP4_RelayON.Name = "hsbOP4_RelayON"
        Me.hsbOP4_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP4_RelayON.TabIndex = 30
        Me.hsbOP4_RelayON.Value = 1
        '
        'hsbOP3_RelayON
        '
        Me.hsbOP3_RelayON.Location = New System.Drawing.Point(8, 134)
        Me.hsbOP3_RelayON.Maximum = 108
        Me.hsbOP3_RelayON.Minimum = 1
        Me.hsbOP3_RelayON.Name = "hsbOP3_RelayON"
        Me.hsbOP3_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP3_RelayON.TabIndex = 29
        Me.hsbOP3_RelayON.Value = 1
        '
        'hsbOP2_RelayON
        '
        Me.hsbOP2_RelayON.Location = New System.Drawing.Point(8, 104)
        Me.hsbOP2_RelayON.Maximum = 108
        Me.hsbOP2_RelayON.Minimum = 1
        Me.hsbOP2_RelayON.Name = "hsbOP2_RelayON"
        Me.hsbOP2_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP2_RelayON.TabIndex = 28
        Me.hsbOP2_RelayON.Value = 1
        '
        'hsbOP1_RelayON
        '
        Me.hsbOP1_RelayON.Location = New System.Drawing.Point(8, 76)
        Me.hsbOP1_RelayON.Maximum = 108
        Me.hsbOP1_RelayON.Minimum = 1
        Me.hsbOP1_RelayON.Name = "hsbOP1_RelayON"
        Me.hsbOP1_RelayON.Size = New System.Drawing.Size(150, 12)
        Me.hsbOP1_RelayON.TabIndex = 27
        Me.hsbOP1_RelayON.Value = 1
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Silver
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(15, 74)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(56, 16)
        Me.Label54.TabIndex = 86
        Me.Label54.Text = "Output 1"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Silver
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(15, 277)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(56, 16)
        Me.Label55.TabIndex = 79
        Me.Label55.Text = "Output 8"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Silver
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(15, 190)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(56, 16)
        Me.Label61.TabIndex = 82
        Me.Label61.Text = "Output 5"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Silver
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(15, 132)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 16)
        Me.Label56.TabIndex = 84
        Me.Label56.Text = "Output 3"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Silver
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(15, 102)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(56, 16)
        Me.Label60.TabIndex = 85
        Me.Label60.Text = "Output 2"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Silver
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(15, 248)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(56, 16)
        Me.Label57.TabIndex = 80
        Me.Label57.Text = "Output 7"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Silver
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(15, 219)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(56, 16)
        Me.Label59.TabIndex = 81
        Me.Label59.Text = "Output 6"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Silver
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(15, 161)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 16)
        Me.Label58.TabIndex = 83
        Me.Label58.Text = "Output 4"
        '
        'TabPage_CurtainControl
        '
        Me.TabPage_CurtainControl.BackColor = System.Drawing.Color.Silver
        Me.TabPage_CurtainControl.Controls.Add(Me.Label77)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label76)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label75)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label74)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label73)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label72)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudDirectionDelayD)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudMotorRunD)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudDirectionDelayC)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudMotorRunC)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudDirectionDelayB)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudMotorRunB)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudDirectionDelayA)
        Me.TabPage_CurtainControl.Controls.Add(Me.nudMotorRunA)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label71)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label70)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label69)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label68)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label67)
        Me.TabPage_CurtainControl.Controls.Add(Me.Label66)
        Me.TabPage_CurtainControl.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_CurtainControl.Name = "TabPage_CurtainControl"
        Me.TabPage_CurtainControl.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_CurtainControl.Size = New System.Drawing.Size(968, 310)
        Me.TabPage_CurtainControl.TabIndex = 3
        Me.TabPage_CurtainControl.Text = "Curtain Control"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(562, 33)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(383, 243)
        Me.Label77.TabIndex = 106
        Me.Label77.Text = "Each Curtain Control must be activated from the Address tab." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum motor" & _
            " run time should be set to 5 - 10 % more than the time it takes for curtai" & _
            "n to open or close."
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(146, 33)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(1, 243)
        Me.Label76.TabIndex = 105
        Me.Label76.Text = "Label76"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(308, 33)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(1, 243)
        Me.Label75.TabIndex = 104
        Me.Label75.Text = "Label75"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(17, 230)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(470, 1)
        Me.Label74.TabIndex = 103
        Me.Label74.Text = "Label74"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(17, 172)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(470, 1)
        Me.Label73.TabIndex = 102
        Me.Label73.Text = "Label73"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(17, 114)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(470, 1)
        Me.Label72.TabIndex = 101
        Me.Label72.Text = "Label72"
        '
        'nudDirectionDelayD
        '
        Me.nudDirectionDelayD.Enabled = False
        Me.nudDirectionDelayD.Location = New System.Drawing.Point(379, 249)
        Me.nudDirectionDelayD.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudDirectionDelayD.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDirectionDelayD.Name = "nudDirectionDelayD"
        Me.nudDirectionDelayD.Size = New System.Drawing.Size(55, 20)
        Me.nudDirectionDelayD.TabIndex = 100
        Me.nudDirectionDelayD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDirectionDelayD.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudMotorRunD
        '
        Me.nudMotorRunD.Enabled = False
        Me.nudMotorRunD.Location = New System.Drawing.Point(204, 249)
        Me.nudMotorRunD.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudMotorRunD.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMotorRunD.Name = "nudMotorRunD"
        Me.nudMotorRunD.Size = New System.Drawing.Size(55, 20)
        Me.nudMotorRunD.TabIndex = 99
        Me.nudMotorRunD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMotorRunD.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'nudDirectionDelayC
        '
        Me.nudDirectionDelayC.Enabled = False
        Me.nudDirectionDelayC.Location = New System.Drawing.Point(379, 191)
        Me.nudDirectionDelayC.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudDirectionDelayC.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDirectionDelayC.Name = "nudDirectionDelayC"
        Me.nudDirectionDelayC.Size = New System.Drawing.Size(55, 20)
        Me.nudDirectionDelayC.TabIndex = 98
        Me.nudDirectionDelayC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDirectionDelayC.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudMotorRunC
        '
        Me.nudMotorRunC.Enabled = False
        Me.nudMotorRunC.Location = New System.Drawing.Point(204, 191)
        Me.nudMotorRunC.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudMotorRunC.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMotorRunC.Name = "nudMotorRunC"
        Me.nudMotorRunC.Size = New System.Drawing.Size(55, 20)
        Me.nudMotorRunC.TabIndex = 97
        Me.nudMotorRunC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMotorRunC.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'nudDirectionDelayB
        '
        Me.nudDirectionDelayB.Enabled = False
        Me.nudDirectionDelayB.Location = New System.Drawing.Point(379, 133)
        Me.nudDirectionDelayB.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudDirectionDelayB.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDirectionDelayB.Name = "nudDirectionDelayB"
        Me.nudDirectionDelayB.Size = New System.Drawing.Size(55, 20)
        Me.nudDirectionDelayB.TabIndex = 96
        Me.nudDirectionDelayB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDirectionDelayB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudMotorRunB
        '
        Me.nudMotorRunB.Enabled = False
        Me.nudMotorRunB.Location = New System.Drawing.Point(204, 133)
        Me.nudMotorRunB.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudMotorRunB.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMotorRunB.Name = "nudMotorRunB"
        Me.nudMotorRunB.Size = New System.Drawing.Size(55, 20)
        Me.nudMotorRunB.TabIndex = 95
        Me.nudMotorRunB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMotorRunB.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'nudDirectionDelayA
        '
        Me.nudDirectionDelayA.Enabled = False
        Me.nudDirectionDelayA.Location = New System.Drawing.Point(379, 75)
        Me.nudDirectionDelayA.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudDirectionDelayA.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDirectionDelayA.Name = "nudDirectionDelayA"
        Me.nudDirectionDelayA.Size = New System.Drawing.Size(55, 20)
        Me.nudDirectionDelayA.TabIndex = 94
        Me.nudDirectionDelayA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDirectionDelayA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudMotorRunA
        '
        Me.nudMotorRunA.Enabled = False
        Me.nudMotorRunA.Location = New System.Drawing.Point(204, 75)
        Me.nudMotorRunA.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.nudMotorRunA.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMotorRunA.Name = "nudMotorRunA"
        Me.nudMotorRunA.Size = New System.Drawing.Size(55, 20)
        Me.nudMotorRunA.TabIndex = 93
        Me.nudMotorRunA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMotorRunA.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(326, 33)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(161, 13)
        Me.Label71.TabIndex = 92
        Me.Label71.Text = "Direction Change Delay (100mS)"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(162, 33)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(139, 13)
        Me.Label70.TabIndex = 91
        Me.Label70.Text = "Max Motor Run Time (Secs)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Silver
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(17, 251)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(107, 16)
        Me.Label69.TabIndex = 90
        Me.Label69.Text = "Curtain Control D"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Silver
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(17, 193)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(106, 16)
        Me.Label68.TabIndex = 89
        Me.Label68.Text = "Curtain Control C"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Silver
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(17, 135)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(106, 16)
        Me.Label67.TabIndex = 88
        Me.Label67.Text = "Curtain Control B"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Silver
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(17, 77)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(106, 16)
        Me.Label66.TabIndex = 87
        Me.Label66.Text = "Curtain Control A"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(11, 23)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(78, 13)
        Me.Label62.TabIndex = 71
        Me.Label62.Text = "Data Bus Type"
        '
        'rbDMX
        '
        Me.rbDMX.AutoSize = True
        Me.rbDMX.Location = New System.Drawing.Point(272, 23)
        Me.rbDMX.Name = "rbDMX"
        Me.rbDMX.Size = New System.Drawing.Size(105, 17)
        Me.rbDMX.TabIndex = 72
        Me.rbDMX.Text = "QS512 Data Bus"
        Me.rbDMX.UseVisualStyleBackColor = True
        '
        'ControlPannel_02_07a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.rbDMX)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TabBox)
        Me.Controls.Add(Me.rbDimming)
        Me.Controls.Add(Me.rbSwitching)
        Me.DoubleBuffered = True
        Me.Name = "ControlPannel_02_07a"
        Me.Size = New System.Drawing.Size(982, 414)
        CType(Me.Relay1BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay8BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay7BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay6BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay5BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay4BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay3BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay2BankAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LCM_Address.ResumeLayout(False)
        Me.LCM_Address.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbDimmingAddress.ResumeLayout(False)
        Me.gbDimmingAddress.PerformLayout()
        CType(Me.Relay2DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay8DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay7DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay6DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay5DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay4DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay3DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay1DimAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabBox.ResumeLayout(False)
        Me.TabPage_Address.ResumeLayout(False)
        Me.TabPage_Address.PerformLayout()
        Me.gbDMX_Address.ResumeLayout(False)
        Me.gbDMX_Address.PerformLayout()
        CType(Me.Relay_DMX_Address_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Relay_DMX_Address_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_LossOfData.ResumeLayout(False)
        Me.TabPage_LossOfData.PerformLayout()
        Me.TabPage_SwitchingLevels.ResumeLayout(False)
        Me.TabPage_SwitchingLevels.PerformLayout()
        Me.gbRelayOffLevel.ResumeLayout(False)
        Me.gbRelayOffLevel.PerformLayout()
        Me.gbRelayOnLevel.ResumeLayout(False)
        Me.gbRelayOnLevel.PerformLayout()
        Me.TabPage_CurtainControl.ResumeLayout(False)
        Me.TabPage_CurtainControl.PerformLayout()
        CType(Me.nudDirectionDelayD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMotorRunD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDirectionDelayC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMotorRunC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDirectionDelayB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMotorRunB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDirectionDelayA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMotorRunA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
