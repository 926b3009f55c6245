Partial Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tcSetup = New System.Windows.Forms.TabControl()
        Me.tpRelaySettings = New System.Windows.Forms.TabPage()
        Me.chk_OutputRelays10_18 = New System.Windows.Forms.CheckBox()
        Me.gb_AUX = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.chk_AUX_Master = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.chk_AUX_NO_1 = New System.Windows.Forms.CheckBox()
        Me.chk_AUX_NC_1 = New System.Windows.Forms.CheckBox()
        Me.chk_AUX_NO_2 = New System.Windows.Forms.CheckBox()
        Me.chk_AUX_NC_2 = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.gb_Master = New System.Windows.Forms.GroupBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.rb_Plate8 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate7 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate6 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate5 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate4 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate3 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate2 = New System.Windows.Forms.RadioButton()
        Me.rb_Plate1 = New System.Windows.Forms.RadioButton()
        Me.rb_Slave = New System.Windows.Forms.RadioButton()
        Me.rb_Master = New System.Windows.Forms.RadioButton()
        Me.tpBaclPlateSettings = New System.Windows.Forms.TabPage()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.hsbCP8Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP8Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP8Main = New System.Windows.Forms.Label()
        Me.lbCP8Back = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.hsbCP7Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP7Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP7Main = New System.Windows.Forms.Label()
        Me.lbCP7Back = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.hsbCP6Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP6Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP6Main = New System.Windows.Forms.Label()
        Me.lbCP6Back = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.hsbCP5Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP5Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP5Main = New System.Windows.Forms.Label()
        Me.lbCP5Back = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.hsbCP4Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP4Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP4Main = New System.Windows.Forms.Label()
        Me.lbCP4Back = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.hsbCP3Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP3Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP3Main = New System.Windows.Forms.Label()
        Me.lbCP3Back = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.hsbCP2Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP2Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP2Main = New System.Windows.Forms.Label()
        Me.lbCP2Back = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.hsbCP1Main = New System.Windows.Forms.HScrollBar()
        Me.hsbCP1Back = New System.Windows.Forms.HScrollBar()
        Me.lbCP1Main = New System.Windows.Forms.Label()
        Me.lbCP1Back = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbControlPlateName = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chk_LogicSwitch_16 = New System.Windows.Forms.CheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.chk_LogicSwitch_15 = New System.Windows.Forms.CheckBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.chk_LogicSwitch_14 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_13 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_12 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_11 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_10 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_9 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_8 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_7 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_1 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_6 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_2 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_5 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_3 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicSwitch_4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chk_LogicCompare_16 = New System.Windows.Forms.CheckBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.chk_LogicCompare_15 = New System.Windows.Forms.CheckBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.chk_LogicCompare_14 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_13 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_12 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_11 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_10 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_9 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_8 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_7 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_1 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_6 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_2 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_5 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_3 = New System.Windows.Forms.CheckBox()
        Me.chk_LogicCompare_4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rb_LogicOR = New System.Windows.Forms.RadioButton()
        Me.rb_LogicAND = New System.Windows.Forms.RadioButton()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.tcSetup.SuspendLayout()
        Me.tpRelaySettings.SuspendLayout()
        Me.gb_AUX.SuspendLayout()
        Me.gb_Master.SuspendLayout()
        Me.tpBaclPlateSettings.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcSetup
        '
        Me.tcSetup.Controls.Add(Me.tpRelaySettings)
        Me.tcSetup.Controls.Add(Me.tpBaclPlateSettings)
        Me.tcSetup.Controls.Add(Me.TabPage1)
        Me.tcSetup.Location = New System.Drawing.Point(1, 1)
        Me.tcSetup.Name = "tcSetup"
        Me.tcSetup.SelectedIndex = 0
        Me.tcSetup.Size = New System.Drawing.Size(980, 412)
        Me.tcSetup.TabIndex = 0
        '
        'tpRelaySettings
        '
        Me.tpRelaySettings.BackColor = System.Drawing.Color.Silver
        Me.tpRelaySettings.Controls.Add(Me.chk_OutputRelays10_18)
        Me.tpRelaySettings.Controls.Add(Me.gb_AUX)
        Me.tpRelaySettings.Controls.Add(Me.gb_Master)
        Me.tpRelaySettings.Controls.Add(Me.rb_Slave)
        Me.tpRelaySettings.Controls.Add(Me.rb_Master)
        Me.tpRelaySettings.Location = New System.Drawing.Point(4, 22)
        Me.tpRelaySettings.Name = "tpRelaySettings"
        Me.tpRelaySettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRelaySettings.Size = New System.Drawing.Size(972, 386)
        Me.tpRelaySettings.TabIndex = 0
        Me.tpRelaySettings.Text = "Relay Settings"
        '
        'chk_OutputRelays10_18
        '
        Me.chk_OutputRelays10_18.AutoSize = True
        Me.chk_OutputRelays10_18.Location = New System.Drawing.Point(136, 21)
        Me.chk_OutputRelays10_18.Name = "chk_OutputRelays10_18"
        Me.chk_OutputRelays10_18.Size = New System.Drawing.Size(135, 17)
        Me.chk_OutputRelays10_18.TabIndex = 4
        Me.chk_OutputRelays10_18.Text = "Output Relays 11 to 18"
        Me.chk_OutputRelays10_18.UseVisualStyleBackColor = True
        '
        'gb_AUX
        '
        Me.gb_AUX.Controls.Add(Me.Label61)
        Me.gb_AUX.Controls.Add(Me.chk_AUX_Master)
        Me.gb_AUX.Controls.Add(Me.Label60)
        Me.gb_AUX.Controls.Add(Me.Label55)
        Me.gb_AUX.Controls.Add(Me.Label54)
        Me.gb_AUX.Controls.Add(Me.chk_AUX_NO_1)
        Me.gb_AUX.Controls.Add(Me.chk_AUX_NC_1)
        Me.gb_AUX.Controls.Add(Me.chk_AUX_NO_2)
        Me.gb_AUX.Controls.Add(Me.chk_AUX_NC_2)
        Me.gb_AUX.Controls.Add(Me.Label89)
        Me.gb_AUX.Controls.Add(Me.Label88)
        Me.gb_AUX.Controls.Add(Me.Label81)
        Me.gb_AUX.Controls.Add(Me.CheckBox40)
        Me.gb_AUX.Controls.Add(Me.CheckBox21)
        Me.gb_AUX.Controls.Add(Me.Label87)
        Me.gb_AUX.Controls.Add(Me.CheckBox22)
        Me.gb_AUX.Controls.Add(Me.Label86)
        Me.gb_AUX.Controls.Add(Me.CheckBox23)
        Me.gb_AUX.Controls.Add(Me.Label85)
        Me.gb_AUX.Controls.Add(Me.CheckBox24)
        Me.gb_AUX.Controls.Add(Me.CheckBox39)
        Me.gb_AUX.Controls.Add(Me.CheckBox25)
        Me.gb_AUX.Controls.Add(Me.CheckBox38)
        Me.gb_AUX.Controls.Add(Me.CheckBox26)
        Me.gb_AUX.Controls.Add(Me.CheckBox37)
        Me.gb_AUX.Controls.Add(Me.CheckBox27)
        Me.gb_AUX.Controls.Add(Me.Label84)
        Me.gb_AUX.Controls.Add(Me.CheckBox28)
        Me.gb_AUX.Controls.Add(Me.Label83)
        Me.gb_AUX.Controls.Add(Me.CheckBox29)
        Me.gb_AUX.Controls.Add(Me.Label82)
        Me.gb_AUX.Controls.Add(Me.CheckBox30)
        Me.gb_AUX.Controls.Add(Me.CheckBox36)
        Me.gb_AUX.Controls.Add(Me.CheckBox31)
        Me.gb_AUX.Controls.Add(Me.CheckBox35)
        Me.gb_AUX.Controls.Add(Me.CheckBox32)
        Me.gb_AUX.Controls.Add(Me.CheckBox34)
        Me.gb_AUX.Controls.Add(Me.CheckBox33)
        Me.gb_AUX.Enabled = False
        Me.gb_AUX.Location = New System.Drawing.Point(15, 205)
        Me.gb_AUX.Name = "gb_AUX"
        Me.gb_AUX.Size = New System.Drawing.Size(935, 164)
        Me.gb_AUX.TabIndex = 3
        Me.gb_AUX.TabStop = False
        Me.gb_AUX.Text = "Aux Inputs"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(145, 89)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(35, 12)
        Me.Label61.TabIndex = 141
        Me.Label61.Text = "Master"
        '
        'chk_AUX_Master
        '
        Me.chk_AUX_Master.Location = New System.Drawing.Point(155, 71)
        Me.chk_AUX_Master.Name = "chk_AUX_Master"
        Me.chk_AUX_Master.Size = New System.Drawing.Size(15, 15)
        Me.chk_AUX_Master.TabIndex = 140
        Me.chk_AUX_Master.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(347, 37)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 9)
        Me.Label60.TabIndex = 139
        Me.Label60.Text = "NC"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(317, 37)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 9)
        Me.Label55.TabIndex = 138
        Me.Label55.Text = "NO"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(311, 22)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 12)
        Me.Label54.TabIndex = 137
        Me.Label54.Text = "Input Contacts"
        '
        'chk_AUX_NO_1
        '
        Me.chk_AUX_NO_1.Location = New System.Drawing.Point(319, 51)
        Me.chk_AUX_NO_1.Name = "chk_AUX_NO_1"
        Me.chk_AUX_NO_1.Size = New System.Drawing.Size(15, 15)
        Me.chk_AUX_NO_1.TabIndex = 136
        Me.chk_AUX_NO_1.UseVisualStyleBackColor = True
        '
        'chk_AUX_NC_1
        '
        Me.chk_AUX_NC_1.Location = New System.Drawing.Point(349, 51)
        Me.chk_AUX_NC_1.Name = "chk_AUX_NC_1"
        Me.chk_AUX_NC_1.Size = New System.Drawing.Size(15, 15)
        Me.chk_AUX_NC_1.TabIndex = 135
        Me.chk_AUX_NC_1.UseVisualStyleBackColor = True
        '
        'chk_AUX_NO_2
        '
        Me.chk_AUX_NO_2.Location = New System.Drawing.Point(319, 71)
        Me.chk_AUX_NO_2.Name = "chk_AUX_NO_2"
        Me.chk_AUX_NO_2.Size = New System.Drawing.Size(15, 15)
        Me.chk_AUX_NO_2.TabIndex = 134
        Me.chk_AUX_NO_2.UseVisualStyleBackColor = True
        '
        'chk_AUX_NC_2
        '
        Me.chk_AUX_NC_2.Location = New System.Drawing.Point(349, 71)
        Me.chk_AUX_NC_2.Name = "chk_AUX_NC_2"
        Me.chk_AUX_NC_2.Size = New System.Drawing.Size(15, 15)
        Me.chk_AUX_NC_2.TabIndex = 133
        Me.chk_AUX_NC_2.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(38, 73)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(61, 13)
        Me.Label89.TabIndex = 128
        Me.Label89.Text = "Aux Input 2"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(38, 53)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(61, 13)
        Me.Label88.TabIndex = 127
        Me.Label88.Text = "Aux Input 1"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(211, 18)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(66, 13)
        Me.Label81.TabIndex = 126
        Me.Label81.Text = "Switch Type"
        '
        'CheckBox40
        '
        Me.CheckBox40.Location = New System.Drawing.Point(185, 51)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox40.TabIndex = 103
        Me.CheckBox40.UseVisualStyleBackColor = True
        Me.CheckBox40.Visible = False
        '
        'CheckBox21
        '
        Me.CheckBox21.Location = New System.Drawing.Point(906, 51)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox21.TabIndex = 125
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox21.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(487, 18)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(104, 13)
        Me.Label87.TabIndex = 100
        Me.Label87.Text = "Relays 1 - 8 (Master)"
        '
        'CheckBox22
        '
        Me.CheckBox22.Location = New System.Drawing.Point(876, 51)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox22.TabIndex = 124
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.CheckBox22.Visible = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(738, 18)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(114, 13)
        Me.Label86.TabIndex = 101
        Me.Label86.Text = "Relays 11 - 18 ( Slave)"
        '
        'CheckBox23
        '
        Me.CheckBox23.Location = New System.Drawing.Point(846, 51)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox23.TabIndex = 123
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox23.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(184, 37)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(17, 9)
        Me.Label85.TabIndex = 102
        Me.Label85.Text = "ON"
        '
        'CheckBox24
        '
        Me.CheckBox24.Location = New System.Drawing.Point(816, 51)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox24.TabIndex = 122
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox24.Visible = False
        '
        'CheckBox39
        '
        Me.CheckBox39.Location = New System.Drawing.Point(215, 51)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox39.TabIndex = 104
        Me.CheckBox39.UseVisualStyleBackColor = True
        Me.CheckBox39.Visible = False
        '
        'CheckBox25
        '
        Me.CheckBox25.Location = New System.Drawing.Point(786, 51)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox25.TabIndex = 121
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox25.Visible = False
        '
        'CheckBox38
        '
        Me.CheckBox38.Location = New System.Drawing.Point(245, 51)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox38.TabIndex = 105
        Me.CheckBox38.UseVisualStyleBackColor = True
        Me.CheckBox38.Visible = False
        '
        'CheckBox26
        '
        Me.CheckBox26.Location = New System.Drawing.Point(756, 51)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox26.TabIndex = 120
        Me.CheckBox26.UseVisualStyleBackColor = True
        Me.CheckBox26.Visible = False
        '
        'CheckBox37
        '
        Me.CheckBox37.Location = New System.Drawing.Point(275, 51)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox37.TabIndex = 106
        Me.CheckBox37.UseVisualStyleBackColor = True
        Me.CheckBox37.Visible = False
        '
        'CheckBox27
        '
        Me.CheckBox27.Location = New System.Drawing.Point(726, 51)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox27.TabIndex = 119
        Me.CheckBox27.UseVisualStyleBackColor = True
        Me.CheckBox27.Visible = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(212, 37)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(21, 9)
        Me.Label84.TabIndex = 107
        Me.Label84.Text = "OFF"
        '
        'CheckBox28
        '
        Me.CheckBox28.Location = New System.Drawing.Point(696, 51)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox28.TabIndex = 118
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.CheckBox28.Visible = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(238, 37)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(28, 9)
        Me.Label83.TabIndex = 108
        Me.Label83.Text = "Toggle"
        '
        'CheckBox29
        '
        Me.CheckBox29.Location = New System.Drawing.Point(636, 51)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox29.TabIndex = 117
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.CheckBox29.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(268, 37)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(28, 9)
        Me.Label82.TabIndex = 109
        Me.Label82.Text = "Follow"
        '
        'CheckBox30
        '
        Me.CheckBox30.Location = New System.Drawing.Point(606, 51)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox30.TabIndex = 116
        Me.CheckBox30.UseVisualStyleBackColor = True
        Me.CheckBox30.Visible = False
        '
        'CheckBox36
        '
        Me.CheckBox36.Location = New System.Drawing.Point(426, 51)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox36.TabIndex = 110
        Me.CheckBox36.UseVisualStyleBackColor = True
        Me.CheckBox36.Visible = False
        '
        'CheckBox31
        '
        Me.CheckBox31.Location = New System.Drawing.Point(576, 51)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox31.TabIndex = 115
        Me.CheckBox31.UseVisualStyleBackColor = True
        Me.CheckBox31.Visible = False
        '
        'CheckBox35
        '
        Me.CheckBox35.Location = New System.Drawing.Point(456, 51)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox35.TabIndex = 111
        Me.CheckBox35.UseVisualStyleBackColor = True
        Me.CheckBox35.Visible = False
        '
        'CheckBox32
        '
        Me.CheckBox32.Location = New System.Drawing.Point(546, 51)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox32.TabIndex = 114
        Me.CheckBox32.UseVisualStyleBackColor = True
        Me.CheckBox32.Visible = False
        '
        'CheckBox34
        '
        Me.CheckBox34.Location = New System.Drawing.Point(486, 51)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox34.TabIndex = 112
        Me.CheckBox34.UseVisualStyleBackColor = True
        Me.CheckBox34.Visible = False
        '
        'CheckBox33
        '
        Me.CheckBox33.Location = New System.Drawing.Point(516, 51)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox33.TabIndex = 113
        Me.CheckBox33.UseVisualStyleBackColor = True
        Me.CheckBox33.Visible = False
        '
        'gb_Master
        '
        Me.gb_Master.Controls.Add(Me.Label80)
        Me.gb_Master.Controls.Add(Me.CheckBox17)
        Me.gb_Master.Controls.Add(Me.CheckBox18)
        Me.gb_Master.Controls.Add(Me.CheckBox19)
        Me.gb_Master.Controls.Add(Me.CheckBox20)
        Me.gb_Master.Controls.Add(Me.CheckBox13)
        Me.gb_Master.Controls.Add(Me.CheckBox14)
        Me.gb_Master.Controls.Add(Me.CheckBox15)
        Me.gb_Master.Controls.Add(Me.CheckBox16)
        Me.gb_Master.Controls.Add(Me.CheckBox9)
        Me.gb_Master.Controls.Add(Me.CheckBox10)
        Me.gb_Master.Controls.Add(Me.CheckBox11)
        Me.gb_Master.Controls.Add(Me.CheckBox12)
        Me.gb_Master.Controls.Add(Me.CheckBox5)
        Me.gb_Master.Controls.Add(Me.CheckBox6)
        Me.gb_Master.Controls.Add(Me.CheckBox7)
        Me.gb_Master.Controls.Add(Me.CheckBox8)
        Me.gb_Master.Controls.Add(Me.Label79)
        Me.gb_Master.Controls.Add(Me.Label78)
        Me.gb_Master.Controls.Add(Me.Label77)
        Me.gb_Master.Controls.Add(Me.CheckBox4)
        Me.gb_Master.Controls.Add(Me.CheckBox3)
        Me.gb_Master.Controls.Add(Me.CheckBox2)
        Me.gb_Master.Controls.Add(Me.CheckBox1)
        Me.gb_Master.Controls.Add(Me.Label76)
        Me.gb_Master.Controls.Add(Me.Label73)
        Me.gb_Master.Controls.Add(Me.Label72)
        Me.gb_Master.Controls.Add(Me.Label67)
        Me.gb_Master.Controls.Add(Me.rb_Plate8)
        Me.gb_Master.Controls.Add(Me.rb_Plate7)
        Me.gb_Master.Controls.Add(Me.rb_Plate6)
        Me.gb_Master.Controls.Add(Me.rb_Plate5)
        Me.gb_Master.Controls.Add(Me.rb_Plate4)
        Me.gb_Master.Controls.Add(Me.rb_Plate3)
        Me.gb_Master.Controls.Add(Me.rb_Plate2)
        Me.gb_Master.Controls.Add(Me.rb_Plate1)
        Me.gb_Master.Enabled = False
        Me.gb_Master.Location = New System.Drawing.Point(15, 54)
        Me.gb_Master.Name = "gb_Master"
        Me.gb_Master.Size = New System.Drawing.Size(935, 145)
        Me.gb_Master.TabIndex = 2
        Me.gb_Master.TabStop = False
        Me.gb_Master.Text = "Master Settings"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(247, 18)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(66, 13)
        Me.Label80.TabIndex = 99
        Me.Label80.Text = "Switch Type"
        '
        'CheckBox17
        '
        Me.CheckBox17.Location = New System.Drawing.Point(906, 51)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox17.TabIndex = 98
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.CheckBox17.Visible = False
        '
        'CheckBox18
        '
        Me.CheckBox18.Location = New System.Drawing.Point(876, 51)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox18.TabIndex = 97
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox18.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.Location = New System.Drawing.Point(846, 51)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox19.TabIndex = 96
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox19.Visible = False
        '
        'CheckBox20
        '
        Me.CheckBox20.Location = New System.Drawing.Point(816, 51)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox20.TabIndex = 95
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox20.Visible = False
        '
        'CheckBox13
        '
        Me.CheckBox13.Location = New System.Drawing.Point(786, 51)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox13.TabIndex = 94
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox13.Visible = False
        '
        'CheckBox14
        '
        Me.CheckBox14.Location = New System.Drawing.Point(756, 51)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox14.TabIndex = 93
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox14.Visible = False
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(726, 51)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox15.TabIndex = 92
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox15.Visible = False
        '
        'CheckBox16
        '
        Me.CheckBox16.Location = New System.Drawing.Point(696, 51)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox16.TabIndex = 91
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.CheckBox16.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(636, 51)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox9.TabIndex = 90
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(606, 51)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox10.TabIndex = 89
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(576, 51)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox11.TabIndex = 88
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.CheckBox11.Visible = False
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(546, 51)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox12.TabIndex = 87
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.CheckBox12.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(516, 51)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox5.TabIndex = 86
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(486, 51)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox6.TabIndex = 85
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(456, 51)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox7.TabIndex = 84
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox7.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(426, 51)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox8.TabIndex = 83
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox8.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(304, 37)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 9)
        Me.Label79.TabIndex = 82
        Me.Label79.Text = "Follow"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(274, 37)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(28, 9)
        Me.Label78.TabIndex = 81
        Me.Label78.Text = "Toggle"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(248, 37)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(21, 9)
        Me.Label77.TabIndex = 80
        Me.Label77.Text = "OFF"
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(311, 51)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox4.TabIndex = 79
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(281, 51)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox3.TabIndex = 78
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(251, 51)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox2.TabIndex = 77
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(221, 51)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 15)
        Me.CheckBox1.TabIndex = 76
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(220, 37)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(17, 9)
        Me.Label76.TabIndex = 75
        Me.Label76.Text = "ON"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(324, 97)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(219, 13)
        Me.Label73.TabIndex = 74
        Me.Label73.Text = "64 check boxes will be added here at startup"
        Me.Label73.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(738, 18)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(114, 13)
        Me.Label72.TabIndex = 73
        Me.Label72.Text = "Relays 11 - 18 ( Slave)"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(487, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(104, 13)
        Me.Label67.TabIndex = 72
        Me.Label67.Text = "Relays 1 - 8 (Master)"
        '
        'rb_Plate8
        '
        Me.rb_Plate8.AutoSize = True
        Me.rb_Plate8.Location = New System.Drawing.Point(89, 109)
        Me.rb_Plate8.Name = "rb_Plate8"
        Me.rb_Plate8.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate8.TabIndex = 71
        Me.rb_Plate8.TabStop = True
        Me.rb_Plate8.Text = "Plate 8"
        Me.rb_Plate8.UseVisualStyleBackColor = True
        '
        'rb_Plate7
        '
        Me.rb_Plate7.AutoSize = True
        Me.rb_Plate7.Location = New System.Drawing.Point(89, 86)
        Me.rb_Plate7.Name = "rb_Plate7"
        Me.rb_Plate7.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate7.TabIndex = 70
        Me.rb_Plate7.TabStop = True
        Me.rb_Plate7.Text = "Plate 7"
        Me.rb_Plate7.UseVisualStyleBackColor = True
        '
        'rb_Plate6
        '
        Me.rb_Plate6.AutoSize = True
        Me.rb_Plate6.Location = New System.Drawing.Point(89, 63)
        Me.rb_Plate6.Name = "rb_Plate6"
        Me.rb_Plate6.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate6.TabIndex = 69
        Me.rb_Plate6.TabStop = True
        Me.rb_Plate6.Text = "Plate 6"
        Me.rb_Plate6.UseVisualStyleBackColor = True
        '
        'rb_Plate5
        '
        Me.rb_Plate5.AutoSize = True
        Me.rb_Plate5.Location = New System.Drawing.Point(89, 40)
        Me.rb_Plate5.Name = "rb_Plate5"
        Me.rb_Plate5.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate5.TabIndex = 68
        Me.rb_Plate5.TabStop = True
        Me.rb_Plate5.Text = "Plate 5"
        Me.rb_Plate5.UseVisualStyleBackColor = True
        '
        'rb_Plate4
        '
        Me.rb_Plate4.AutoSize = True
        Me.rb_Plate4.Location = New System.Drawing.Point(25, 109)
        Me.rb_Plate4.Name = "rb_Plate4"
        Me.rb_Plate4.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate4.TabIndex = 67
        Me.rb_Plate4.TabStop = True
        Me.rb_Plate4.Text = "Plate 4"
        Me.rb_Plate4.UseVisualStyleBackColor = True
        '
        'rb_Plate3
        '
        Me.rb_Plate3.AutoSize = True
        Me.rb_Plate3.Location = New System.Drawing.Point(25, 86)
        Me.rb_Plate3.Name = "rb_Plate3"
        Me.rb_Plate3.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate3.TabIndex = 66
        Me.rb_Plate3.TabStop = True
        Me.rb_Plate3.Text = "Plate 3"
        Me.rb_Plate3.UseVisualStyleBackColor = True
        '
        'rb_Plate2
        '
        Me.rb_Plate2.AutoSize = True
        Me.rb_Plate2.Location = New System.Drawing.Point(25, 63)
        Me.rb_Plate2.Name = "rb_Plate2"
        Me.rb_Plate2.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate2.TabIndex = 65
        Me.rb_Plate2.TabStop = True
        Me.rb_Plate2.Text = "Plate 2"
        Me.rb_Plate2.UseVisualStyleBackColor = True
        '
        'rb_Plate1
        '
        Me.rb_Plate1.AutoSize = True
        Me.rb_Plate1.Location = New System.Drawing.Point(25, 40)
        Me.rb_Plate1.Name = "rb_Plate1"
        Me.rb_Plate1.Size = New System.Drawing.Size(58, 17)
        Me.rb_Plate1.TabIndex = 64
        Me.rb_Plate1.TabStop = True
        Me.rb_Plate1.Text = "Plate 1"
        Me.rb_Plate1.UseVisualStyleBackColor = True
        '
        'rb_Slave
        '
        Me.rb_Slave.AutoSize = True
        Me.rb_Slave.Checked = True
        Me.rb_Slave.Location = New System.Drawing.Point(78, 21)
        Me.rb_Slave.Name = "rb_Slave"
        Me.rb_Slave.Size = New System.Drawing.Size(52, 17)
        Me.rb_Slave.TabIndex = 1
        Me.rb_Slave.TabStop = True
        Me.rb_Slave.Text = "Slave"
        Me.rb_Slave.UseVisualStyleBackColor = True
        '
        'rb_Master
        '
        Me.rb_Master.AutoSize = True
        Me.rb_Master.Location = New System.Drawing.Point(15, 21)
        Me.rb_Master.Name = "rb_Master"
        Me.rb_Master.Size = New System.Drawing.Size(57, 17)
        Me.rb_Master.TabIndex = 0
        Me.rb_Master.Text = "Master"
        Me.rb_Master.UseVisualStyleBackColor = True
        '
        'tpBaclPlateSettings
        '
        Me.tpBaclPlateSettings.BackColor = System.Drawing.Color.Silver
        Me.tpBaclPlateSettings.Controls.Add(Me.Label49)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label48)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label43)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label42)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label17)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label16)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label11)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label10)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label70)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label71)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP8Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP8Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP8Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP8Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label74)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label75)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label64)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label65)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP7Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP7Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP7Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP7Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label68)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label69)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label58)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label59)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP6Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP6Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP6Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP6Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label62)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label63)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label52)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label53)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP5Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP5Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP5Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP5Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label56)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label57)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label46)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label47)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP4Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP4Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP4Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP4Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label50)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label51)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label40)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label41)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP3Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP3Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP3Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP3Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label44)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label45)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label14)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label15)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP2Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP2Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP2Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP2Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label18)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label19)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label13)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label12)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP1Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP1Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP1Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP1Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label9)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label1)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label8)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label7)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label6)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label5)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label4)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label3)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label2)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbControlPlateName)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel10)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel9)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel8)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel5)
        Me.tpBaclPlateSettings.Location = New System.Drawing.Point(4, 22)
        Me.tpBaclPlateSettings.Name = "tpBaclPlateSettings"
        Me.tpBaclPlateSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBaclPlateSettings.Size = New System.Drawing.Size(972, 386)
        Me.tpBaclPlateSettings.TabIndex = 1
        Me.tpBaclPlateSettings.Text = "Plate Settings"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(737, 258)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(145, 13)
        Me.Label49.TabIndex = 183
        Me.Label49.Text = "Plate LED brightness settings"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(493, 258)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(145, 13)
        Me.Label48.TabIndex = 182
        Me.Label48.Text = "Plate LED brightness settings"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(251, 258)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(145, 13)
        Me.Label43.TabIndex = 181
        Me.Label43.Text = "Plate LED brightness settings"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 258)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(145, 13)
        Me.Label42.TabIndex = 180
        Me.Label42.Text = "Plate LED brightness settings"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(737, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 13)
        Me.Label17.TabIndex = 179
        Me.Label17.Text = "Plate LED brightness settings"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(493, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(145, 13)
        Me.Label16.TabIndex = 178
        Me.Label16.Text = "Plate LED brightness settings"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(251, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 13)
        Me.Label11.TabIndex = 177
        Me.Label11.Text = "Plate LED brightness settings"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 13)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "Plate LED brightness settings"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(933, 307)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(27, 13)
        Me.Label70.TabIndex = 175
        Me.Label70.Text = "Max"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(791, 307)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 13)
        Me.Label71.TabIndex = 174
        Me.Label71.Text = "Min"
        '
        'hsbCP8Main
        '
        Me.hsbCP8Main.LargeChange = 1
        Me.hsbCP8Main.Location = New System.Drawing.Point(791, 327)
        Me.hsbCP8Main.Maximum = 15
        Me.hsbCP8Main.Name = "hsbCP8Main"
        Me.hsbCP8Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP8Main.TabIndex = 173
        '
        'hsbCP8Back
        '
        Me.hsbCP8Back.LargeChange = 1
        Me.hsbCP8Back.Location = New System.Drawing.Point(791, 283)
        Me.hsbCP8Back.Maximum = 15
        Me.hsbCP8Back.Name = "hsbCP8Back"
        Me.hsbCP8Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP8Back.TabIndex = 172
        '
        'lbCP8Main
        '
        Me.lbCP8Main.AutoSize = True
        Me.lbCP8Main.Location = New System.Drawing.Point(752, 341)
        Me.lbCP8Main.Name = "lbCP8Main"
        Me.lbCP8Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP8Main.TabIndex = 171
        Me.lbCP8Main.Text = "0"
        '
        'lbCP8Back
        '
        Me.lbCP8Back.AutoSize = True
        Me.lbCP8Back.Location = New System.Drawing.Point(752, 300)
        Me.lbCP8Back.Name = "lbCP8Back"
        Me.lbCP8Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP8Back.TabIndex = 170
        Me.lbCP8Back.Text = "0"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(737, 328)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(49, 13)
        Me.Label74.TabIndex = 169
        Me.Label74.Text = "Mainlight"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(737, 287)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(51, 13)
        Me.Label75.TabIndex = 168
        Me.Label75.Text = "Backlight"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(933, 104)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(27, 13)
        Me.Label64.TabIndex = 167
        Me.Label64.Text = "Max"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(791, 104)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 13)
        Me.Label65.TabIndex = 166
        Me.Label65.Text = "Min"
        '
        'hsbCP7Main
        '
        Me.hsbCP7Main.LargeChange = 1
        Me.hsbCP7Main.Location = New System.Drawing.Point(791, 124)
        Me.hsbCP7Main.Maximum = 15
        Me.hsbCP7Main.Name = "hsbCP7Main"
        Me.hsbCP7Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP7Main.TabIndex = 165
        '
        'hsbCP7Back
        '
        Me.hsbCP7Back.LargeChange = 1
        Me.hsbCP7Back.Location = New System.Drawing.Point(791, 80)
        Me.hsbCP7Back.Maximum = 15
        Me.hsbCP7Back.Name = "hsbCP7Back"
        Me.hsbCP7Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP7Back.TabIndex = 164
        '
        'lbCP7Main
        '
        Me.lbCP7Main.AutoSize = True
        Me.lbCP7Main.Location = New System.Drawing.Point(752, 138)
        Me.lbCP7Main.Name = "lbCP7Main"
        Me.lbCP7Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP7Main.TabIndex = 163
        Me.lbCP7Main.Text = "0"
        '
        'lbCP7Back
        '
        Me.lbCP7Back.AutoSize = True
        Me.lbCP7Back.Location = New System.Drawing.Point(752, 97)
        Me.lbCP7Back.Name = "lbCP7Back"
        Me.lbCP7Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP7Back.TabIndex = 162
        Me.lbCP7Back.Text = "0"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(737, 125)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 13)
        Me.Label68.TabIndex = 161
        Me.Label68.Text = "Mainlight"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(737, 84)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(51, 13)
        Me.Label69.TabIndex = 160
        Me.Label69.Text = "Backlight"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(689, 307)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 13)
        Me.Label58.TabIndex = 159
        Me.Label58.Text = "Max"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(547, 307)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 13)
        Me.Label59.TabIndex = 158
        Me.Label59.Text = "Min"
        '
        'hsbCP6Main
        '
        Me.hsbCP6Main.LargeChange = 1
        Me.hsbCP6Main.Location = New System.Drawing.Point(547, 327)
        Me.hsbCP6Main.Maximum = 15
        Me.hsbCP6Main.Name = "hsbCP6Main"
        Me.hsbCP6Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP6Main.TabIndex = 157
        '
        'hsbCP6Back
        '
        Me.hsbCP6Back.LargeChange = 1
        Me.hsbCP6Back.Location = New System.Drawing.Point(547, 283)
        Me.hsbCP6Back.Maximum = 15
        Me.hsbCP6Back.Name = "hsbCP6Back"
        Me.hsbCP6Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP6Back.TabIndex = 156
        '
        'lbCP6Main
        '
        Me.lbCP6Main.AutoSize = True
        Me.lbCP6Main.Location = New System.Drawing.Point(508, 341)
        Me.lbCP6Main.Name = "lbCP6Main"
        Me.lbCP6Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP6Main.TabIndex = 155
        Me.lbCP6Main.Text = "0"
        '
        'lbCP6Back
        '
        Me.lbCP6Back.AutoSize = True
        Me.lbCP6Back.Location = New System.Drawing.Point(508, 300)
        Me.lbCP6Back.Name = "lbCP6Back"
        Me.lbCP6Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP6Back.TabIndex = 154
        Me.lbCP6Back.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(493, 328)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(49, 13)
        Me.Label62.TabIndex = 153
        Me.Label62.Text = "Mainlight"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(493, 287)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(51, 13)
        Me.Label63.TabIndex = 152
        Me.Label63.Text = "Backlight"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(689, 104)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 13)
        Me.Label52.TabIndex = 151
        Me.Label52.Text = "Max"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(547, 104)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 13)
        Me.Label53.TabIndex = 150
        Me.Label53.Text = "Min"
        '
        'hsbCP5Main
        '
        Me.hsbCP5Main.LargeChange = 1
        Me.hsbCP5Main.Location = New System.Drawing.Point(547, 124)
        Me.hsbCP5Main.Maximum = 15
        Me.hsbCP5Main.Name = "hsbCP5Main"
        Me.hsbCP5Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP5Main.TabIndex = 149
        '
        'hsbCP5Back
        '
        Me.hsbCP5Back.LargeChange = 1
        Me.hsbCP5Back.Location = New System.Drawing.Point(547, 80)
        Me.hsbCP5Back.Maximum = 15
        Me.hsbCP5Back.Name = "hsbCP5Back"
        Me.hsbCP5Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP5Back.TabIndex = 148
        '
        'lbCP5Main
        '
        Me.lbCP5Main.AutoSize = True
        Me.lbCP5Main.Location = New System.Drawing.Point(508, 138)
        Me.lbCP5Main.Name = "lbCP5Main"
        Me.lbCP5Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP5Main.TabIndex = 147
        Me.lbCP5Main.Text = "0"
        '
        'lbCP5Back
        '
        Me.lbCP5Back.AutoSize = True
        Me.lbCP5Back.Location = New System.Drawing.Point(508, 97)
        Me.lbCP5Back.Name = "lbCP5Back"
        Me.lbCP5Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP5Back.TabIndex = 146
        Me.lbCP5Back.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(493, 125)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 13)
        Me.Label56.TabIndex = 145
        Me.Label56.Text = "Mainlight"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(493, 84)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 13)
        Me.Label57.TabIndex = 144
        Me.Label57.Text = "Backlight"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(447, 307)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 13)
        Me.Label46.TabIndex = 143
        Me.Label46.Text = "Max"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(305, 307)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 13)
        Me.Label47.TabIndex = 142
        Me.Label47.Text = "Min"
        '
        'hsbCP4Main
        '
        Me.hsbCP4Main.LargeChange = 1
        Me.hsbCP4Main.Location = New System.Drawing.Point(305, 327)
        Me.hsbCP4Main.Maximum = 15
        Me.hsbCP4Main.Name = "hsbCP4Main"
        Me.hsbCP4Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP4Main.TabIndex = 141
        '
        'hsbCP4Back
        '
        Me.hsbCP4Back.LargeChange = 1
        Me.hsbCP4Back.Location = New System.Drawing.Point(305, 283)
        Me.hsbCP4Back.Maximum = 15
        Me.hsbCP4Back.Name = "hsbCP4Back"
        Me.hsbCP4Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP4Back.TabIndex = 140
        '
        'lbCP4Main
        '
        Me.lbCP4Main.AutoSize = True
        Me.lbCP4Main.Location = New System.Drawing.Point(266, 341)
        Me.lbCP4Main.Name = "lbCP4Main"
        Me.lbCP4Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP4Main.TabIndex = 139
        Me.lbCP4Main.Text = "0"
        '
        'lbCP4Back
        '
        Me.lbCP4Back.AutoSize = True
        Me.lbCP4Back.Location = New System.Drawing.Point(266, 300)
        Me.lbCP4Back.Name = "lbCP4Back"
        Me.lbCP4Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP4Back.TabIndex = 138
        Me.lbCP4Back.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(251, 328)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(49, 13)
        Me.Label50.TabIndex = 137
        Me.Label50.Text = "Mainlight"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(251, 287)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 13)
        Me.Label51.TabIndex = 136
        Me.Label51.Text = "Backlight"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(447, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 13)
        Me.Label40.TabIndex = 135
        Me.Label40.Text = "Max"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(305, 104)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 13)
        Me.Label41.TabIndex = 134
        Me.Label41.Text = "Min"
        '
        'hsbCP3Main
        '
        Me.hsbCP3Main.LargeChange = 1
        Me.hsbCP3Main.Location = New System.Drawing.Point(305, 124)
        Me.hsbCP3Main.Maximum = 15
        Me.hsbCP3Main.Name = "hsbCP3Main"
        Me.hsbCP3Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP3Main.TabIndex = 133
        '
        'hsbCP3Back
        '
        Me.hsbCP3Back.LargeChange = 1
        Me.hsbCP3Back.Location = New System.Drawing.Point(305, 80)
        Me.hsbCP3Back.Maximum = 15
        Me.hsbCP3Back.Name = "hsbCP3Back"
        Me.hsbCP3Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP3Back.TabIndex = 132
        '
        'lbCP3Main
        '
        Me.lbCP3Main.AutoSize = True
        Me.lbCP3Main.Location = New System.Drawing.Point(266, 138)
        Me.lbCP3Main.Name = "lbCP3Main"
        Me.lbCP3Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP3Main.TabIndex = 131
        Me.lbCP3Main.Text = "0"
        '
        'lbCP3Back
        '
        Me.lbCP3Back.AutoSize = True
        Me.lbCP3Back.Location = New System.Drawing.Point(266, 97)
        Me.lbCP3Back.Name = "lbCP3Back"
        Me.lbCP3Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP3Back.TabIndex = 130
        Me.lbCP3Back.Text = "0"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(251, 125)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 13)
        Me.Label44.TabIndex = 129
        Me.Label44.Text = "Mainlight"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(251, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 13)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "Backlight"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(204, 307)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "Max"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(62, 307)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 126
        Me.Label15.Text = "Min"
        '
        'hsbCP2Main
        '
        Me.hsbCP2Main.LargeChange = 1
        Me.hsbCP2Main.Location = New System.Drawing.Point(62, 327)
        Me.hsbCP2Main.Maximum = 15
        Me.hsbCP2Main.Name = "hsbCP2Main"
        Me.hsbCP2Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP2Main.TabIndex = 125
        '
        'hsbCP2Back
        '
        Me.hsbCP2Back.LargeChange = 1
        Me.hsbCP2Back.Location = New System.Drawing.Point(62, 283)
        Me.hsbCP2Back.Maximum = 15
        Me.hsbCP2Back.Name = "hsbCP2Back"
        Me.hsbCP2Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP2Back.TabIndex = 124
        '
        'lbCP2Main
        '
        Me.lbCP2Main.AutoSize = True
        Me.lbCP2Main.Location = New System.Drawing.Point(23, 341)
        Me.lbCP2Main.Name = "lbCP2Main"
        Me.lbCP2Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP2Main.TabIndex = 123
        Me.lbCP2Main.Text = "0"
        '
        'lbCP2Back
        '
        Me.lbCP2Back.AutoSize = True
        Me.lbCP2Back.Location = New System.Drawing.Point(23, 300)
        Me.lbCP2Back.Name = "lbCP2Back"
        Me.lbCP2Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP2Back.TabIndex = 122
        Me.lbCP2Back.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "Mainlight"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 287)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 13)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Backlight"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(204, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 119
        Me.Label13.Text = "Max"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(62, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 118
        Me.Label12.Text = "Min"
        '
        'hsbCP1Main
        '
        Me.hsbCP1Main.LargeChange = 1
        Me.hsbCP1Main.Location = New System.Drawing.Point(62, 124)
        Me.hsbCP1Main.Maximum = 15
        Me.hsbCP1Main.Name = "hsbCP1Main"
        Me.hsbCP1Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP1Main.TabIndex = 117
        '
        'hsbCP1Back
        '
        Me.hsbCP1Back.LargeChange = 1
        Me.hsbCP1Back.Location = New System.Drawing.Point(62, 80)
        Me.hsbCP1Back.Maximum = 15
        Me.hsbCP1Back.Name = "hsbCP1Back"
        Me.hsbCP1Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP1Back.TabIndex = 116
        '
        'lbCP1Main
        '
        Me.lbCP1Main.AutoSize = True
        Me.lbCP1Main.Location = New System.Drawing.Point(23, 138)
        Me.lbCP1Main.Name = "lbCP1Main"
        Me.lbCP1Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP1Main.TabIndex = 115
        Me.lbCP1Main.Text = "0"
        '
        'lbCP1Back
        '
        Me.lbCP1Back.AutoSize = True
        Me.lbCP1Back.Location = New System.Drawing.Point(23, 97)
        Me.lbCP1Back.Name = "lbCP1Back"
        Me.lbCP1Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP1Back.TabIndex = 114
        Me.lbCP1Back.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "Mainlight"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Backlight"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(752, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 20)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Control Plate 8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(505, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 20)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "Control Plate 6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(266, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 20)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "Control Plate 4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 20)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Control Plate 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(752, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 20)
        Me.Label4.TabIndex = 107
        Me.Label4.Text = "Control Plate 7"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(505, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 20)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Control Plate 5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(266, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 20)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Control Plate 3"
        '
        'lbControlPlateName
        '
        Me.lbControlPlateName.AutoSize = True
        Me.lbControlPlateName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbControlPlateName.Location = New System.Drawing.Point(22, 15)
        Me.lbControlPlateName.Name = "lbControlPlateName"
        Me.lbControlPlateName.Size = New System.Drawing.Size(113, 20)
        Me.lbControlPlateName.TabIndex = 104
        Me.lbControlPlateName.Text = "Control Plate 1"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(729, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 382)
        Me.Panel10.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(486, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 382)
        Me.Panel9.TabIndex = 3
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(243, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 382)
        Me.Panel8.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(2, 193)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(968, 1)
        Me.Panel5.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(972, 386)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Logic Function"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_16)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_15)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_14)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_13)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_12)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_11)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_10)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_9)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_8)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_7)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_1)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_6)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_2)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_5)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_3)
        Me.GroupBox3.Controls.Add(Me.chk_LogicSwitch_4)
        Me.GroupBox3.Location = New System.Drawing.Point(63, 230)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(793, 100)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relays to Switch when logic function is true"
        '
        'chk_LogicSwitch_16
        '
        Me.chk_LogicSwitch_16.Location = New System.Drawing.Point(629, 59)
        Me.chk_LogicSwitch_16.Name = "chk_LogicSwitch_16"
        Me.chk_LogicSwitch_16.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_16.TabIndex = 143
        Me.chk_LogicSwitch_16.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(210, 26)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(104, 13)
        Me.Label91.TabIndex = 126
        Me.Label91.Text = "Relays 1 - 8 (Master)"
        '
        'chk_LogicSwitch_15
        '
        Me.chk_LogicSwitch_15.Location = New System.Drawing.Point(599, 59)
        Me.chk_LogicSwitch_15.Name = "chk_LogicSwitch_15"
        Me.chk_LogicSwitch_15.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_15.TabIndex = 142
        Me.chk_LogicSwitch_15.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(461, 26)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(114, 13)
        Me.Label92.TabIndex = 127
        Me.Label92.Text = "Relays 11 - 18 ( Slave)"
        '
        'chk_LogicSwitch_14
        '
        Me.chk_LogicSwitch_14.Location = New System.Drawing.Point(569, 59)
        Me.chk_LogicSwitch_14.Name = "chk_LogicSwitch_14"
        Me.chk_LogicSwitch_14.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_14.TabIndex = 141
        Me.chk_LogicSwitch_14.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_13
        '
        Me.chk_LogicSwitch_13.Location = New System.Drawing.Point(539, 59)
        Me.chk_LogicSwitch_13.Name = "chk_LogicSwitch_13"
        Me.chk_LogicSwitch_13.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_13.TabIndex = 140
        Me.chk_LogicSwitch_13.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_12
        '
        Me.chk_LogicSwitch_12.Location = New System.Drawing.Point(509, 59)
        Me.chk_LogicSwitch_12.Name = "chk_LogicSwitch_12"
        Me.chk_LogicSwitch_12.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_12.TabIndex = 139
        Me.chk_LogicSwitch_12.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_11
        '
        Me.chk_LogicSwitch_11.Location = New System.Drawing.Point(479, 59)
        Me.chk_LogicSwitch_11.Name = "chk_LogicSwitch_11"
        Me.chk_LogicSwitch_11.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_11.TabIndex = 138
        Me.chk_LogicSwitch_11.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_10
        '
        Me.chk_LogicSwitch_10.Location = New System.Drawing.Point(449, 59)
        Me.chk_LogicSwitch_10.Name = "chk_LogicSwitch_10"
        Me.chk_LogicSwitch_10.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_10.TabIndex = 137
        Me.chk_LogicSwitch_10.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_9
        '
        Me.chk_LogicSwitch_9.Location = New System.Drawing.Point(419, 59)
        Me.chk_LogicSwitch_9.Name = "chk_LogicSwitch_9"
        Me.chk_LogicSwitch_9.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_9.TabIndex = 136
        Me.chk_LogicSwitch_9.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_8
        '
        Me.chk_LogicSwitch_8.Location = New System.Drawing.Point(359, 59)
        Me.chk_LogicSwitch_8.Name = "chk_LogicSwitch_8"
        Me.chk_LogicSwitch_8.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_8.TabIndex = 135
        Me.chk_LogicSwitch_8.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_7
        '
        Me.chk_LogicSwitch_7.Location = New System.Drawing.Point(329, 59)
        Me.chk_LogicSwitch_7.Name = "chk_LogicSwitch_7"
        Me.chk_LogicSwitch_7.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_7.TabIndex = 134
        Me.chk_LogicSwitch_7.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_1
        '
        Me.chk_LogicSwitch_1.Location = New System.Drawing.Point(149, 59)
        Me.chk_LogicSwitch_1.Name = "chk_LogicSwitch_1"
        Me.chk_LogicSwitch_1.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_1.TabIndex = 128
        Me.chk_LogicSwitch_1.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_6
        '
        Me.chk_LogicSwitch_6.Location = New System.Drawing.Point(299, 59)
        Me.chk_LogicSwitch_6.Name = "chk_LogicSwitch_6"
        Me.chk_LogicSwitch_6.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_6.TabIndex = 133
        Me.chk_LogicSwitch_6.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_2
        '
        Me.chk_LogicSwitch_2.Location = New System.Drawing.Point(179, 59)
        Me.chk_LogicSwitch_2.Name = "chk_LogicSwitch_2"
        Me.chk_LogicSwitch_2.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_2.TabIndex = 129
        Me.chk_LogicSwitch_2.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_5
        '
        Me.chk_LogicSwitch_5.Location = New System.Drawing.Point(269, 59)
        Me.chk_LogicSwitch_5.Name = "chk_LogicSwitch_5"
        Me.chk_LogicSwitch_5.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_5.TabIndex = 132
        Me.chk_LogicSwitch_5.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_3
        '
        Me.chk_LogicSwitch_3.Location = New System.Drawing.Point(209, 59)
        Me.chk_LogicSwitch_3.Name = "chk_LogicSwitch_3"
        Me.chk_LogicSwitch_3.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_3.TabIndex = 130
        Me.chk_LogicSwitch_3.UseVisualStyleBackColor = True
        '
        'chk_LogicSwitch_4
        '
        Me.chk_LogicSwitch_4.Location = New System.Drawing.Point(239, 59)
        Me.chk_LogicSwitch_4.Name = "chk_LogicSwitch_4"
        Me.chk_LogicSwitch_4.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicSwitch_4.TabIndex = 131
        Me.chk_LogicSwitch_4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_16)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_15)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_14)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_13)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_12)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_11)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_10)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_9)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_8)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_7)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_1)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_6)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_2)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_5)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_3)
        Me.GroupBox2.Controls.Add(Me.chk_LogicCompare_4)
        Me.GroupBox2.Location = New System.Drawing.Point(63, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(793, 100)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Relays used for Logic Compare"
        '
        'chk_LogicCompare_16
        '
        Me.chk_LogicCompare_16.Location = New System.Drawing.Point(629, 59)
        Me.chk_LogicCompare_16.Name = "chk_LogicCompare_16"
        Me.chk_LogicCompare_16.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_16.TabIndex = 143
        Me.chk_LogicCompare_16.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(210, 26)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(104, 13)
        Me.Label66.TabIndex = 126
        Me.Label66.Text = "Relays 1 - 8 (Master)"
        '
        'chk_LogicCompare_15
        '
        Me.chk_LogicCompare_15.Location = New System.Drawing.Point(599, 59)
        Me.chk_LogicCompare_15.Name = "chk_LogicCompare_15"
        Me.chk_LogicCompare_15.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_15.TabIndex = 142
        Me.chk_LogicCompare_15.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(461, 26)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(114, 13)
        Me.Label90.TabIndex = 127
        Me.Label90.Text = "Relays 11 - 18 ( Slave)"
        '
        'chk_LogicCompare_14
        '
        Me.chk_LogicCompare_14.Location = New System.Drawing.Point(569, 59)
        Me.chk_LogicCompare_14.Name = "chk_LogicCompare_14"
        Me.chk_LogicCompare_14.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_14.TabIndex = 141
        Me.chk_LogicCompare_14.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_13
        '
        Me.chk_LogicCompare_13.Location = New System.Drawing.Point(539, 59)
        Me.chk_LogicCompare_13.Name = "chk_LogicCompare_13"
        Me.chk_LogicCompare_13.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_13.TabIndex = 140
        Me.chk_LogicCompare_13.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_12
        '
        Me.chk_LogicCompare_12.Location = New System.Drawing.Point(509, 59)
        Me.chk_LogicCompare_12.Name = "chk_LogicCompare_12"
        Me.chk_LogicCompare_12.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_12.TabIndex = 139
        Me.chk_LogicCompare_12.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_11
        '
        Me.chk_LogicCompare_11.Location = New System.Drawing.Point(479, 59)
        Me.chk_LogicCompare_11.Name = "chk_LogicCompare_11"
        Me.chk_LogicCompare_11.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_11.TabIndex = 138
        Me.chk_LogicCompare_11.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_10
        '
        Me.chk_LogicCompare_10.Location = New System.Drawing.Point(449, 59)
        Me.chk_LogicCompare_10.Name = "chk_LogicCompare_10"
        Me.chk_LogicCompare_10.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_10.TabIndex = 137
        Me.chk_LogicCompare_10.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_9
        '
        Me.chk_LogicCompare_9.Location = New System.Drawing.Point(419, 59)
        Me.chk_LogicCompare_9.Name = "chk_LogicCompare_9"
        Me.chk_LogicCompare_9.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_9.TabIndex = 136
        Me.chk_LogicCompare_9.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_8
        '
        Me.chk_LogicCompare_8.Location = New System.Drawing.Point(359, 59)
        Me.chk_LogicCompare_8.Name = "chk_LogicCompare_8"
        Me.chk_LogicCompare_8.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_8.TabIndex = 135
        Me.chk_LogicCompare_8.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_7
        '
        Me.chk_LogicCompare_7.Location = New System.Drawing.Point(329, 59)
        Me.chk_LogicCompare_7.Name = "chk_LogicCompare_7"
        Me.chk_LogicCompare_7.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_7.TabIndex = 134
        Me.chk_LogicCompare_7.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_1
        '
        Me.chk_LogicCompare_1.Location = New System.Drawing.Point(149, 59)
        Me.chk_LogicCompare_1.Name = "chk_LogicCompare_1"
        Me.chk_LogicCompare_1.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_1.TabIndex = 128
        Me.chk_LogicCompare_1.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_6
        '
        Me.chk_LogicCompare_6.Location = New System.Drawing.Point(299, 59)
        Me.chk_LogicCompare_6.Name = "chk_LogicCompare_6"
        Me.chk_LogicCompare_6.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_6.TabIndex = 133
        Me.chk_LogicCompare_6.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_2
        '
        Me.chk_LogicCompare_2.Location = New System.Drawing.Point(179, 59)
        Me.chk_LogicCompare_2.Name = "chk_LogicCompare_2"
        Me.chk_LogicCompare_2.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_2.TabIndex = 129
        Me.chk_LogicCompare_2.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_5
        '
        Me.chk_LogicCompare_5.Location = New System.Drawing.Point(269, 59)
        Me.chk_LogicCompare_5.Name = "chk_LogicCompare_5"
        Me.chk_LogicCompare_5.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_5.TabIndex = 132
        Me.chk_LogicCompare_5.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_3
        '
        Me.chk_LogicCompare_3.Location = New System.Drawing.Point(209, 59)
        Me.chk_LogicCompare_3.Name = "chk_LogicCompare_3"
        Me.chk_LogicCompare_3.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_3.TabIndex = 130
        Me.chk_LogicCompare_3.UseVisualStyleBackColor = True
        '
        'chk_LogicCompare_4
        '
        Me.chk_LogicCompare_4.Location = New System.Drawing.Point(239, 59)
        Me.chk_LogicCompare_4.Name = "chk_LogicCompare_4"
        Me.chk_LogicCompare_4.Size = New System.Drawing.Size(15, 15)
        Me.chk_LogicCompare_4.TabIndex = 131
        Me.chk_LogicCompare_4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rb_LogicOR)
        Me.GroupBox1.Controls.Add(Me.rb_LogicAND)
        Me.GroupBox1.Location = New System.Drawing.Point(63, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(135, 68)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Logic Function Type"
        '
        'rb_LogicOR
        '
        Me.rb_LogicOR.AutoSize = True
        Me.rb_LogicOR.Location = New System.Drawing.Point(69, 28)
        Me.rb_LogicOR.Name = "rb_LogicOR"
        Me.rb_LogicOR.Size = New System.Drawing.Size(41, 17)
        Me.rb_LogicOR.TabIndex = 1
        Me.rb_LogicOR.TabStop = True
        Me.rb_LogicOR.Text = "OR"
        Me.rb_LogicOR.UseVisualStyleBackColor = True
        '
        'rb_LogicAND
        '
        Me.rb_LogicAND.AutoSize = True
        Me.rb_LogicAND.Location = New System.Drawing.Point(15, 28)
        Me.rb_LogicAND.Name = "rb_LogicAND"
        Me.rb_LogicAND.Size = New System.Drawing.Size(48, 17)
        Me.rb_LogicAND.TabIndex = 0
        Me.rb_LogicAND.TabStop = True
        Me.rb_LogicAND.Text = "AND"
        Me.rb_LogicAND.UseVisualStyleBackColor = True
        '
        'HScrollBar5
        '
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(62, 307)
        Me.HScrollBar5.Maximum = 15
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar5.TabIndex = 125
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(204, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 119
        Me.Label20.Text = "Max"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(62, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 118
        Me.Label21.Text = "Min"
        '
        'HScrollBar6
        '
        Me.HScrollBar6.LargeChange = 1
        Me.HScrollBar6.Location = New System.Drawing.Point(62, 69)
        Me.HScrollBar6.Maximum = 15
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar6.TabIndex = 116
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(23, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 115
        Me.Label22.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(23, 86)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 114
        Me.Label23.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 114)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 113
        Me.Label24.Text = "Mainlight"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 13)
        Me.Label25.TabIndex = 112
        Me.Label25.Text = "Backlight"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(204, 287)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "Max"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(62, 287)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 13)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "Min"
        '
        'HScrollBar7
        '
        Me.HScrollBar7.LargeChange = 1
        Me.HScrollBar7.Location = New System.Drawing.Point(62, 263)
        Me.HScrollBar7.Maximum = 15
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar7.TabIndex = 124
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(23, 321)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 123
        Me.Label28.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(23, 280)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 122
        Me.Label29.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 308)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 13)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Mainlight"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 267)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 13)
        Me.Label31.TabIndex = 120
        Me.Label31.Text = "Backlight"
        '
        'HScrollBar8
        '
        Me.HScrollBar8.LargeChange = 1
        Me.HScrollBar8.Location = New System.Drawing.Point(62, 113)
        Me.HScrollBar8.Maximum = 15
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar8.TabIndex = 117
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(736, 197)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(129, 22)
        Me.Label32.TabIndex = 111
        Me.Label32.Text = "Control Plate 8"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(489, 197)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(129, 22)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "Control Plate 6"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(250, 197)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(129, 22)
        Me.Label34.TabIndex = 109
        Me.Label34.Text = "Control Plate 4"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 197)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(129, 22)
        Me.Label35.TabIndex = 108
        Me.Label35.Text = "Control Plate 2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(736, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(129, 22)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "Control Plate 7"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(489, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(129, 22)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "Control Plate 5"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(250, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(129, 22)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "Control Plate 3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(129, 22)
        Me.Label39.TabIndex = 104
        Me.Label39.Text = "Control Plate 1"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(729, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 382)
        Me.Panel6.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(486, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 382)
        Me.Panel7.TabIndex = 3
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(243, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 382)
        Me.Panel11.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(2, 193)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(968, 1)
        Me.Panel12.TabIndex = 0
        '
        'ControlPannel_03_03e
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.tcSetup)
        Me.Name = "ControlPannel_03_03e"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.tcSetup.ResumeLayout(False)
        Me.tpRelaySettings.ResumeLayout(False)
        Me.tpRelaySettings.PerformLayout()
        Me.gb_AUX.ResumeLayout(False)
        Me.gb_AUX.PerformLayout()
        Me.gb_Master.ResumeLayout(False)
        Me.gb_Master.PerformLayout()
        Me.tpBaclPlateSettings.ResumeLayout(False)
        Me.tpBaclPlateSettings.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
