Partial Public Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Address = New System.Windows.Forms.TabPage()
        Me.Output3Address = New System.Windows.Forms.GroupBox()
        Me.chk_DisableOuput_3 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbOutput3QS200 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Output3QS200Address = New System.Windows.Forms.NumericUpDown()
        Me.gbOutput3Merlin = New System.Windows.Forms.GroupBox()
        Me.Output3Master = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Output3Fade = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Output3Channel = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Output3Zone = New System.Windows.Forms.NumericUpDown()
        Me.Output4Address = New System.Windows.Forms.GroupBox()
        Me.chk_DisableOuput_4 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gbOutput4QS200 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Output4QS200Address = New System.Windows.Forms.NumericUpDown()
        Me.gbOutput4Merlin = New System.Windows.Forms.GroupBox()
        Me.Output4Master = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Output4Fade = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Output4Channel = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Output4Zone = New System.Windows.Forms.NumericUpDown()
        Me.Output2Address = New System.Windows.Forms.GroupBox()
        Me.chk_DisableOuput_2 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gbOutput2QS200 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Output2QS200Address = New System.Windows.Forms.NumericUpDown()
        Me.gbOutput2Merlin = New System.Windows.Forms.GroupBox()
        Me.Output2Master = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Output2Fade = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Output2Channel = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Output2Zone = New System.Windows.Forms.NumericUpDown()
        Me.Output1Address = New System.Windows.Forms.GroupBox()
        Me.gbOutput1QS200 = New System.Windows.Forms.GroupBox()
        Me.chkSequential = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Output1QS200Address = New System.Windows.Forms.NumericUpDown()
        Me.chk_DisableOuput_1 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbOutput1Merlin = New System.Windows.Forms.GroupBox()
        Me.Output1Master = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Output1Fade = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Output1Channel = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Output1Zone = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.OP4_OutputSettings_Relay = New System.Windows.Forms.GroupBox()
        Me.OP4RelaySwitchingPoints = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblOP4RelayOnLevel = New System.Windows.Forms.Label()
        Me.lblOP4RelayOffLevel = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.vsbOP4RelayOffLevel = New System.Windows.Forms.VScrollBar()
        Me.vsbOP4RelayOnLevel = New System.Windows.Forms.VScrollBar()
        Me.rbOP4Relay = New System.Windows.Forms.RadioButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rbOP41To10 = New System.Windows.Forms.RadioButton()
        Me.OP3_OutputSettings_Relay = New System.Windows.Forms.GroupBox()
        Me.OP3RelaySwitchingPoints = New System.Windows.Forms.GroupBox()
        Me.lblOP3RelayOffLevel = New System.Windows.Forms.Label()
        Me.lblOP3RelayOnLevel = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.vsbOP3RelayOffLevel = New System.Windows.Forms.VScrollBar()
        Me.vsbOP3RelayOnLevel = New System.Windows.Forms.VScrollBar()
        Me.rbOP3Relay = New System.Windows.Forms.RadioButton()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.rbOP31To10 = New System.Windows.Forms.RadioButton()
        Me.OP2_OutputSettings_Digital = New System.Windows.Forms.GroupBox()
        Me.rbOP2_DALI = New System.Windows.Forms.RadioButton()
        Me.rbOP2_DSI = New System.Windows.Forms.RadioButton()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.OP3_OutputSettings_Digital = New System.Windows.Forms.GroupBox()
        Me.rbOP3_DALI = New System.Windows.Forms.RadioButton()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.rbOP3_DSI = New System.Windows.Forms.RadioButton()
        Me.OP4_OutputSettings_Digital = New System.Windows.Forms.GroupBox()
        Me.rbOP4_DALI = New System.Windows.Forms.RadioButton()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.rbOP4_DSI = New System.Windows.Forms.RadioButton()
        Me.OP1_OutputSettings_Relay = New System.Windows.Forms.GroupBox()
        Me.rbOP1Relay = New System.Windows.Forms.RadioButton()
        Me.rbOP11To10 = New System.Windows.Forms.RadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.OP1RelaySwitchingPoints = New System.Windows.Forms.GroupBox()
        Me.lblOP1RelayOffLevel = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.vsbOP1RelayOffLevel = New System.Windows.Forms.VScrollBar()
        Me.vsbOP1RelayOnLevel = New System.Windows.Forms.VScrollBar()
        Me.lblOP1RelayOnLevel = New System.Windows.Forms.Label()
        Me.OP1_OutputSettings_Digital = New System.Windows.Forms.GroupBox()
        Me.rbOP1_DALI = New System.Windows.Forms.RadioButton()
        Me.rbOP1_DSI = New System.Windows.Forms.RadioButton()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.OP2_OutputSettings_Relay = New System.Windows.Forms.GroupBox()
        Me.OP2RelaySwitchingPoints = New System.Windows.Forms.GroupBox()
        Me.lblOP2RelayOffLevel = New System.Windows.Forms.Label()
        Me.lblOP2RelayOnLevel = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.vsbOP2RelayOffLevel = New System.Windows.Forms.VScrollBar()
        Me.vsbOP2RelayOnLevel = New System.Windows.Forms.VScrollBar()
        Me.rbOP2Relay = New System.Windows.Forms.RadioButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.rbOP21To10 = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.OP4LightLevels = New System.Windows.Forms.GroupBox()
        Me.gbOP4LightLevels = New System.Windows.Forms.GroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lblOP4Scene8 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.lblOP4Scene7 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.lblOP4Scene6 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.lblOP4Scene5 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lblOP4Scene4 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.lblOP4Scene3 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.lblOP4Scene2 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.lblOP4Scene1 = New System.Windows.Forms.Label()
        Me.hsbOP4Scene8 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene7 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene6 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene5 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene4 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene3 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene2 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP4Scene1 = New System.Windows.Forms.HScrollBar()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.OP3LightLevels = New System.Windows.Forms.GroupBox()
        Me.gbOP3LightLevels = New System.Windows.Forms.GroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblOP3Scene8 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.lblOP3Scene7 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblOP3Scene6 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lblOP3Scene5 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lblOP3Scene4 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.lblOP3Scene3 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lblOP3Scene2 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lblOP3Scene1 = New System.Windows.Forms.Label()
        Me.hsbOP3Scene8 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene7 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene6 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene5 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene4 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene3 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene2 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP3Scene1 = New System.Windows.Forms.HScrollBar()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.OP2LightLevels = New System.Windows.Forms.GroupBox()
        Me.gbOP2LightLevels = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lblOP2Scene8 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblOP2Scene7 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblOP2Scene6 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblOP2Scene5 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lblOP2Scene4 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblOP2Scene3 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lblOP2Scene2 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblOP2Scene1 = New System.Windows.Forms.Label()
        Me.hsbOP2Scene8 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene7 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene6 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene5 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene4 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene3 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene2 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP2Scene1 = New System.Windows.Forms.HScrollBar()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.OP1LightLevels = New System.Windows.Forms.GroupBox()
        Me.gbOP1LightLevels = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblOP1Scene8 = New System.Windows.Forms.Label()
        Me.lblOP1Scene7 = New System.Windows.Forms.Label()
        Me.lblOP1Scene6 = New System.Windows.Forms.Label()
        Me.lblOP1Scene5 = New System.Windows.Forms.Label()
        Me.lblOP1Scene4 = New System.Windows.Forms.Label()
        Me.lblOP1Scene3 = New System.Windows.Forms.Label()
        Me.lblOP1Scene2 = New System.Windows.Forms.Label()
        Me.lblOP1Scene1 = New System.Windows.Forms.Label()
        Me.hsbOP1Scene8 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene7 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene6 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene5 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene4 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene3 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene2 = New System.Windows.Forms.HScrollBar()
        Me.hsbOP1Scene1 = New System.Windows.Forms.HScrollBar()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.gb_OP4_MinMax = New System.Windows.Forms.GroupBox()
        Me.pan_DimRange_4 = New System.Windows.Forms.Panel()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.rb_0Per_4 = New System.Windows.Forms.RadioButton()
        Me.rb_3Per_4 = New System.Windows.Forms.RadioButton()
        Me.rb_1Per_4 = New System.Windows.Forms.RadioButton()
        Me.lbl_MinLevel_OP4 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.lbl_MaxLevel_OP4 = New System.Windows.Forms.Label()
        Me.vsb_MinLevel_OP4 = New System.Windows.Forms.VScrollBar()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.vsb_MaxLevel_OP4 = New System.Windows.Forms.VScrollBar()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.gb_OP3_MinMax = New System.Windows.Forms.GroupBox()
        Me.pan_DimRange_3 = New System.Windows.Forms.Panel()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.rb_0Per_3 = New System.Windows.Forms.RadioButton()
        Me.rb_3Per_3 = New System.Windows.Forms.RadioButton()
        Me.rb_1Per_3 = New System.Windows.Forms.RadioButton()
        Me.lbl_MinLevel_OP3 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.lbl_MaxLevel_OP3 = New System.Windows.Forms.Label()
        Me.vsb_MinLevel_OP3 = New System.Windows.Forms.VScrollBar()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.vsb_MaxLevel_OP3 = New System.Windows.Forms.VScrollBar()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.gb_OP2_MinMax = New System.Windows.Forms.GroupBox()
        Me.pan_DimRange_2 = New System.Windows.Forms.Panel()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.rb_0Per_2 = New System.Windows.Forms.RadioButton()
        Me.rb_3Per_2 = New System.Windows.Forms.RadioButton()
        Me.rb_1Per_2 = New System.Windows.Forms.RadioButton()
        Me.lbl_MinLevel_OP2 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.lbl_MaxLevel_OP2 = New System.Windows.Forms.Label()
        Me.vsb_MinLevel_OP2 = New System.Windows.Forms.VScrollBar()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.vsb_MaxLevel_OP2 = New System.Windows.Forms.VScrollBar()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.gb_OP1_MinMax = New System.Windows.Forms.GroupBox()
        Me.pan_DimRange_1 = New System.Windows.Forms.Panel()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.rb_0Per_1 = New System.Windows.Forms.RadioButton()
        Me.rb_3Per_1 = New System.Windows.Forms.RadioButton()
        Me.rb_1Per_1 = New System.Windows.Forms.RadioButton()
        Me.chk_ForceMatchChan1 = New System.Windows.Forms.CheckBox()
        Me.lbl_MinLevel_OP1 = New System.Windows.Forms.Label()
        Me.lbl_MaxLevel_OP1 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.vsb_MaxLevel_OP1 = New System.Windows.Forms.VScrollBar()
        Me.vsb_MinLevel_OP1 = New System.Windows.Forms.VScrollBar()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbQS200 = New System.Windows.Forms.RadioButton()
        Me.rbDMX = New System.Windows.Forms.RadioButton()
        Me.rbMerlin = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.HScrollBar9 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar10 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar11 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar12 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar13 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar14 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar15 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar16 = New System.Windows.Forms.HScrollBar()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.HScrollBar17 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar18 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar19 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar20 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar21 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar22 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar23 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar24 = New System.Windows.Forms.HScrollBar()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.HScrollBar25 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar26 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar27 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar28 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar29 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar30 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar31 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar32 = New System.Windows.Forms.HScrollBar()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.Address.SuspendLayout()
        Me.Output3Address.SuspendLayout()
        Me.gbOutput3QS200.SuspendLayout()
        CType(Me.Output3QS200Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOutput3Merlin.SuspendLayout()
        CType(Me.Output3Fade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output3Channel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output3Zone, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Output4Address.SuspendLayout()
        Me.gbOutput4QS200.SuspendLayout()
        CType(Me.Output4QS200Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOutput4Merlin.SuspendLayout()
        CType(Me.Output4Fade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output4Channel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Output4Zone, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabPage4.SuspendLayout()
        Me.gb_OP4_MinMax.SuspendLayout()
        Me.pan_DimRange_4.SuspendLayout()
        Me.gb_OP3_MinMax.SuspendLayout()
        Me.pan_DimRange_3.SuspendLayout()
        Me.gb_OP2_MinMax.SuspendLayout()
        Me.pan_DimRange_2.SuspendLayout()
        Me.gb_OP1_MinMax.SuspendLayout()
        Me.pan_DimRange_1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Address)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(3, 70)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(976, 336)
        Me.TabControl1.TabIndex = 1
        '
        'Address
        '
        Me.Address.BackColor = System.Drawing.Color.Silver
        Me.Address.Controls.Add(Me.Output3Address)
        Me.Address.Controls.Add(Me.Output4Address)
        Me.Address.Controls.Add(Me.Output2Address)
        Me.Address.Controls.Add(Me.Output1Address)
        Me.Address.Location = New System.Drawing.Point(4, 22)
        Me.Address.Name = "Address"
        Me.Address.Padding = New System.Windows.Forms.Padding(3)
        Me.Address.Size = New System.Drawing.Size(968, 310)
        Me.Address.TabIndex = 0
        Me.Address.Text = "Address"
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
        Me.gbOutput1QS200.Controls.Add(Me.chkSequential)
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
        'chkSequential
        '
        Me.chkSequential.AutoSize = True
        Me.chkSequential.Location = New System.Drawing.Point(22, 102)
        Me.chkSequential.Name = "chkSequential"
        Me.chkSequential.Size = New System.Drawing.Size(153, 17)
        Me.chkSequential.TabIndex = 4
        Me.chkSequential.Text = "Use Sequential Addressing"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
