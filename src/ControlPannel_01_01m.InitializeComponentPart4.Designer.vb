Partial Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lbl_MinLevel_OP3.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MinLevel_OP3.TabIndex = 54
        Me.lbl_MinLevel_OP3.Text = "255"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.BackColor = System.Drawing.Color.Silver
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(60, 16)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(94, 25)
        Me.Label187.TabIndex = 26
        Me.Label187.Text = "Output 3"
        '
        'lbl_MaxLevel_OP3
        '
        Me.lbl_MaxLevel_OP3.AutoSize = True
        Me.lbl_MaxLevel_OP3.Location = New System.Drawing.Point(136, 213)
        Me.lbl_MaxLevel_OP3.Name = "lbl_MaxLevel_OP3"
        Me.lbl_MaxLevel_OP3.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MaxLevel_OP3.TabIndex = 53
        Me.lbl_MaxLevel_OP3.Text = "255"
        '
        'vsb_MinLevel_OP3
        '
        Me.vsb_MinLevel_OP3.Location = New System.Drawing.Point(75, 50)
        Me.vsb_MinLevel_OP3.Maximum = 264
        Me.vsb_MinLevel_OP3.Name = "vsb_MinLevel_OP3"
        Me.vsb_MinLevel_OP3.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MinLevel_OP3.TabIndex = 48
        Me.vsb_MinLevel_OP3.Value = 1
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(159, 104)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(54, 26)
        Me.Label166.TabIndex = 52
        Me.Label166.Text = "Maximum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'vsb_MaxLevel_OP3
        '
        Me.vsb_MaxLevel_OP3.Location = New System.Drawing.Point(139, 50)
        Me.vsb_MaxLevel_OP3.Maximum = 264
        Me.vsb_MaxLevel_OP3.Name = "vsb_MaxLevel_OP3"
        Me.vsb_MaxLevel_OP3.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MaxLevel_OP3.TabIndex = 49
        Me.vsb_MaxLevel_OP3.Value = 1
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(15, 104)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(49, 26)
        Me.Label167.TabIndex = 51
        Me.Label167.Text = "Minmum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(102, 51)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(25, 13)
        Me.Label169.TabIndex = 47
        Me.Label169.Text = "255"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(108, 191)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(13, 13)
        Me.Label168.TabIndex = 50
        Me.Label168.Text = "0"
        '
        'gb_OP2_MinMax
        '
        Me.gb_OP2_MinMax.Controls.Add(Me.pan_DimRange_2)
        Me.gb_OP2_MinMax.Controls.Add(Me.lbl_MinLevel_OP2)
        Me.gb_OP2_MinMax.Controls.Add(Me.Label204)
        Me.gb_OP2_MinMax.Controls.Add(Me.lbl_MaxLevel_OP2)
        Me.gb_OP2_MinMax.Controls.Add(Me.vsb_MinLevel_OP2)
        Me.gb_OP2_MinMax.Controls.Add(Me.Label160)
        Me.gb_OP2_MinMax.Controls.Add(Me.vsb_MaxLevel_OP2)
        Me.gb_OP2_MinMax.Controls.Add(Me.Label161)
        Me.gb_OP2_MinMax.Controls.Add(Me.Label163)
        Me.gb_OP2_MinMax.Controls.Add(Me.Label162)
        Me.gb_OP2_MinMax.Location = New System.Drawing.Point(250, 6)
        Me.gb_OP2_MinMax.Name = "gb_OP2_MinMax"
        Me.gb_OP2_MinMax.Size = New System.Drawing.Size(225, 298)
        Me.gb_OP2_MinMax.TabIndex = 12
        Me.gb_OP2_MinMax.TabStop = False
        '
        'pan_DimRange_2
        '
        Me.pan_DimRange_2.Controls.Add(Me.Label158)
        Me.pan_DimRange_2.Controls.Add(Me.rb_0Per_2)
        Me.pan_DimRange_2.Controls.Add(Me.rb_3Per_2)
        Me.pan_DimRange_2.Controls.Add(Me.rb_1Per_2)
        Me.pan_DimRange_2.Location = New System.Drawing.Point(7, 229)
        Me.pan_DimRange_2.Name = "pan_DimRange_2"
        Me.pan_DimRange_2.Size = New System.Drawing.Size(207, 30)
        Me.pan_DimRange_2.TabIndex = 56
        Me.pan_DimRange_2.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(4, 5)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(60, 13)
        Me.Label158.TabIndex = 50
        Me.Label158.Text = "Dim Range"
        '
        'rb_0Per_2
        '
        Me.rb_0Per_2.AutoSize = True
        Me.rb_0Per_2.Location = New System.Drawing.Point(70, 3)
        Me.rb_0Per_2.Name = "rb_0Per_2"
        Me.rb_0Per_2.Size = New System.Drawing.Size(39, 17)
        Me.rb_0Per_2.TabIndex = 47
        Me.rb_0Per_2.TabStop = True
        Me.rb_0Per_2.Text = "0%"
        Me.rb_0Per_2.UseVisualStyleBackColor = True
        '
        'rb_3Per_2
        '
        Me.rb_3Per_2.AutoSize = True
        Me.rb_3Per_2.Location = New System.Drawing.Point(164, 3)
        Me.rb_3Per_2.Name = "rb_3Per_2"
        Me.rb_3Per_2.Size = New System.Drawing.Size(39, 17)
        Me.rb_3Per_2.TabIndex = 49
        Me.rb_3Per_2.TabStop = True
        Me.rb_3Per_2.Text = "3%"
        Me.rb_3Per_2.UseVisualStyleBackColor = True
        '
        'rb_1Per_2
        '
        Me.rb_1Per_2.AutoSize = True
        Me.rb_1Per_2.Location = New System.Drawing.Point(117, 3)
        Me.rb_1Per_2.Name = "rb_1Per_2"
        Me.rb_1Per_2.Size = New System.Drawing.Size(39, 17)
        Me.rb_1Per_2.TabIndex = 48
        Me.rb_1Per_2.TabStop = True
        Me.rb_1Per_2.Text = "1%"
        Me.rb_1Per_2.UseVisualStyleBackColor = True
        '
        'lbl_MinLevel_OP2
        '
        Me.lbl_MinLevel_OP2.AutoSize = True
        Me.lbl_MinLevel_OP2.Location = New System.Drawing.Point(73, 213)
        Me.lbl_MinLevel_OP2.Name = "lbl_MinLevel_OP2"
        Me.lbl_MinLevel_OP2.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MinLevel_OP2.TabIndex = 46
        Me.lbl_MinLevel_OP2.Text = "255"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Silver
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(51, 16)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(94, 25)
        Me.Label204.TabIndex = 25
        Me.Label204.Text = "Output 2"
        '
        'lbl_MaxLevel_OP2
        '
        Me.lbl_MaxLevel_OP2.AutoSize = True
        Me.lbl_MaxLevel_OP2.Location = New System.Drawing.Point(137, 213)
        Me.lbl_MaxLevel_OP2.Name = "lbl_MaxLevel_OP2"
        Me.lbl_MaxLevel_OP2.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MaxLevel_OP2.TabIndex = 45
        Me.lbl_MaxLevel_OP2.Text = "255"
        '
        'vsb_MinLevel_OP2
        '
        Me.vsb_MinLevel_OP2.Location = New System.Drawing.Point(76, 50)
        Me.vsb_MinLevel_OP2.Maximum = 264
        Me.vsb_MinLevel_OP2.Name = "vsb_MinLevel_OP2"
        Me.vsb_MinLevel_OP2.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MinLevel_OP2.TabIndex = 40
        Me.vsb_MinLevel_OP2.Value = 1
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(160, 104)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(54, 26)
        Me.Label160.TabIndex = 44
        Me.Label160.Text = "Maximum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'vsb_MaxLevel_OP2
        '
        Me.vsb_MaxLevel_OP2.Location = New System.Drawing.Point(140, 50)
        Me.vsb_MaxLevel_OP2.Maximum = 264
        Me.vsb_MaxLevel_OP2.Name = "vsb_MaxLevel_OP2"
        Me.vsb_MaxLevel_OP2.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MaxLevel_OP2.TabIndex = 41
        Me.vsb_MaxLevel_OP2.Value = 1
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(16, 104)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(49, 26)
        Me.Label161.TabIndex = 43
        Me.Label161.Text = "Minmum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(103, 51)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(25, 13)
        Me.Label163.TabIndex = 39
        Me.Label163.Text = "255"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(109, 191)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(13, 13)
        Me.Label162.TabIndex = 42
        Me.Label162.Text = "0"
        '
        'gb_OP1_MinMax
        '
        Me.gb_OP1_MinMax.Controls.Add(Me.pan_DimRange_1)
        Me.gb_OP1_MinMax.Controls.Add(Me.chk_ForceMatchChan1)
        Me.gb_OP1_MinMax.Controls.Add(Me.lbl_MinLevel_OP1)
        Me.gb_OP1_MinMax.Controls.Add(Me.lbl_MaxLevel_OP1)
        Me.gb_OP1_MinMax.Controls.Add(Me.Label157)
        Me.gb_OP1_MinMax.Controls.Add(Me.Label156)
        Me.gb_OP1_MinMax.Controls.Add(Me.Label155)
        Me.gb_OP1_MinMax.Controls.Add(Me.Label154)
        Me.gb_OP1_MinMax.Controls.Add(Me.vsb_MaxLevel_OP1)
        Me.gb_OP1_MinMax.Controls.Add(Me.vsb_MinLevel_OP1)
        Me.gb_OP1_MinMax.Controls.Add(Me.Label221)
        Me.gb_OP1_MinMax.Location = New System.Drawing.Point(7, 6)
        Me.gb_OP1_MinMax.Name = "gb_OP1_MinMax"
        Me.gb_OP1_MinMax.Size = New System.Drawing.Size(225, 298)
        Me.gb_OP1_MinMax.TabIndex = 10
        Me.gb_OP1_MinMax.TabStop = False
        '
        'pan_DimRange_1
        '
        Me.pan_DimRange_1.Controls.Add(Me.Label159)
        Me.pan_DimRange_1.Controls.Add(Me.rb_0Per_1)
        Me.pan_DimRange_1.Controls.Add(Me.rb_3Per_1)
        Me.pan_DimRange_1.Controls.Add(Me.rb_1Per_1)
        Me.pan_DimRange_1.Location = New System.Drawing.Point(9, 229)
        Me.pan_DimRange_1.Name = "pan_DimRange_1"
        Me.pan_DimRange_1.Size = New System.Drawing.Size(207, 30)
        Me.pan_DimRange_1.TabIndex = 57
        Me.pan_DimRange_1.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(4, 5)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(60, 13)
        Me.Label159.TabIndex = 50
        Me.Label159.Text = "Dim Range"
        '
        'rb_0Per_1
        '
        Me.rb_0Per_1.AutoSize = True
        Me.rb_0Per_1.Location = New System.Drawing.Point(70, 3)
        Me.rb_0Per_1.Name = "rb_0Per_1"
        Me.rb_0Per_1.Size = New System.Drawing.Size(39, 17)
        Me.rb_0Per_1.TabIndex = 47
        Me.rb_0Per_1.TabStop = True
        Me.rb_0Per_1.Text = "0%"
        Me.rb_0Per_1.UseVisualStyleBackColor = True
        '
        'rb_3Per_1
        '
        Me.rb_3Per_1.AutoSize = True
        Me.rb_3Per_1.Location = New System.Drawing.Point(164, 3)
        Me.rb_3Per_1.Name = "rb_3Per_1"
        Me.rb_3Per_1.Size = New System.Drawing.Size(39, 17)
        Me.rb_3Per_1.TabIndex = 49
        Me.rb_3Per_1.TabStop = True
        Me.rb_3Per_1.Text = "3%"
        Me.rb_3Per_1.UseVisualStyleBackColor = True
        '
        'rb_1Per_1
        '
        Me.rb_1Per_1.AutoSize = True
        Me.rb_1Per_1.Location = New System.Drawing.Point(117, 3)
        Me.rb_1Per_1.Name = "rb_1Per_1"
        Me.rb_1Per_1.Size = New System.Drawing.Size(39, 17)
        Me.rb_1Per_1.TabIndex = 48
        Me.rb_1Per_1.TabStop = True
        Me.rb_1Per_1.Text = "1%"
        Me.rb_1Per_1.UseVisualStyleBackColor = True
        '
        'chk_ForceMatchChan1
        '
        Me.chk_ForceMatchChan1.AutoSize = True
        Me.chk_ForceMatchChan1.Location = New System.Drawing.Point(6, 275)
        Me.chk_ForceMatchChan1.Name = "chk_ForceMatchChan1"
        Me.chk_ForceMatchChan1.Size = New System.Drawing.Size(200, 17)
        Me.chk_ForceMatchChan1.TabIndex = 39
        Me.chk_ForceMatchChan1.Text = "Force all channels to match Output 1"
        Me.chk_ForceMatchChan1.UseVisualStyleBackColor = True
        '
        'lbl_MinLevel_OP1
        '
        Me.lbl_MinLevel_OP1.AutoSize = True
        Me.lbl_MinLevel_OP1.Location = New System.Drawing.Point(75, 213)
        Me.lbl_MinLevel_OP1.Name = "lbl_MinLevel_OP1"
        Me.lbl_MinLevel_OP1.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MinLevel_OP1.TabIndex = 38
        Me.lbl_MinLevel_OP1.Text = "255"
        '
        'lbl_MaxLevel_OP1
        '
        Me.lbl_MaxLevel_OP1.AutoSize = True
        Me.lbl_MaxLevel_OP1.Location = New System.Drawing.Point(139, 213)
        Me.lbl_MaxLevel_OP1.Name = "lbl_MaxLevel_OP1"
        Me.lbl_MaxLevel_OP1.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MaxLevel_OP1.TabIndex = 37
        Me.lbl_MaxLevel_OP1.Text = "255"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(162, 104)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(54, 26)
        Me.Label157.TabIndex = 36
        Me.Label157.Text = "Maximum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(18, 104)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(49, 26)
        Me.Label156.TabIndex = 35
        Me.Label156.Text = "Minmum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(111, 191)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(13, 13)
        Me.Label155.TabIndex = 34
        Me.Label155.Text = "0"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(105, 51)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(25, 13)
        Me.Label154.TabIndex = 26
        Me.Label154.Text = "255"
        '
        'vsb_MaxLevel_OP1
        '
        Me.vsb_MaxLevel_OP1.Location = New System.Drawing.Point(142, 50)
        Me.vsb_MaxLevel_OP1.Maximum = 264
        Me.vsb_MaxLevel_OP1.Name = "vsb_MaxLevel_OP1"
        Me.vsb_MaxLevel_OP1.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MaxLevel_OP1.TabIndex = 33
        Me.vsb_MaxLevel_OP1.Value = 1
        '
        'vsb_MinLevel_OP1
        '
        Me.vsb_MinLevel_OP1.Location = New System.Drawing.Point(78, 50)
        Me.vsb_MinLevel_OP1.Maximum = 264
        Me.vsb_MinLevel_OP1.Name = "vsb_MinLevel_OP1"
        Me.vsb_MinLevel_OP1.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MinLevel_OP1.TabIndex = 32
        Me.vsb_MinLevel_OP1.Value = 1
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Silver
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Location = New System.Drawing.Point(72, 16)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(94, 25)
        Me.Label221.TabIndex = 24
        Me.Label221.Text = "Output 1"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar2)
        Me.GroupBox2.Controls.Add(Me.HScrollBar3)
        Me.GroupBox2.Controls.Add(Me.HScrollBar4)
        Me.GroupBox2.Controls.Add(Me.HScrollBar5)
        Me.GroupBox2.Controls.Add(Me.HScrollBar6)
        Me.GroupBox2.Controls.Add(Me.HScrollBar7)
        Me.GroupBox2.Controls.Add(Me.HScrollBar8)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(213, 239)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Light Levels"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 217)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(20, 13)
        Me.Label86.TabIndex = 71
        Me.Label86.Text = "S8"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(182, 218)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(25, 13)
        Me.Label87.TabIndex = 40
        Me.Label87.Text = "255"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 191)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(20, 13)
        Me.Label88.TabIndex = 70
        Me.Label88.Text = "S7"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(182, 191)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(25, 13)
        Me.Label89.TabIndex = 39
        Me.Label89.Text = "255"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 163)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(20, 13)
        Me.Label90.TabIndex = 69
        Me.Label90.Text = "S6"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(182, 164)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(25, 13)
        Me.Label91.TabIndex = 38
        Me.Label91.Text = "255"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 136)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(20, 13)
        Me.Label92.TabIndex = 68
        Me.Label92.Text = "S5"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(182, 137)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(25, 13)
        Me.Label93.TabIndex = 37
        Me.Label93.Text = "255"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 109)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(20, 13)
        Me.Label94.TabIndex = 67
        Me.Label94.Text = "S4"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(182, 110)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(25, 13)
        Me.Label95.TabIndex = 36
        Me.Label95.Text = "255"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 82)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(20, 13)
        Me.Label96.TabIndex = 66
        Me.Label96.Text = "S3"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(182, 83)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(25, 13)
        Me.Label97.TabIndex = 35
        Me.Label97.Text = "255"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 55)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(20, 13)
        Me.Label98.TabIndex = 65
        Me.Label98.Text = "S2"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(182, 56)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(25, 13)
        Me.Label99.TabIndex = 34
        Me.Label99.Text = "255"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 29)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(20, 13)
        Me.Label100.TabIndex = 64
        Me.Label100.Text = "S1"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(182, 29)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(25, 13)
        Me.Label101.TabIndex = 26
        Me.Label101.Text = "255"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(29, 218)
        Me.HScrollBar1.Maximum = 109
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar1.TabIndex = 33
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(29, 191)
        Me.HScrollBar2.Maximum = 109
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar2.TabIndex = 32
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Location = New System.Drawing.Point(29, 164)
        Me.HScrollBar3.Maximum = 109
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar3.TabIndex = 31
        '
        'HScrollBar4
        '
        Me.HScrollBar4.Location = New System.Drawing.Point(29, 137)
        Me.HScrollBar4.Maximum = 109
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar4.TabIndex = 30
        '
        'HScrollBar5
        '
        Me.HScrollBar5.Location = New System.Drawing.Point(29, 110)
        Me.HScrollBar5.Maximum = 109
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar5.TabIndex = 29
        '
        'HScrollBar6
        '
        Me.HScrollBar6.Location = New System.Drawing.Point(29, 83)
        Me.HScrollBar6.Maximum = 109
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar6.TabIndex = 28
        '
        'HScrollBar7
        '
        Me.HScrollBar7.Location = New System.Drawing.Point(29, 56)
        Me.HScrollBar7.Maximum = 109
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar7.TabIndex = 27
        '
        'HScrollBar8
        '
        Me.HScrollBar8.Location = New System.Drawing.Point(29, 29)
        Me.HScrollBar8.Maximum = 109
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar8.TabIndex = 26
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Silver
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(57, 16)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(94, 25)
        Me.Label102.TabIndex = 27
        Me.Label102.Text = "Output 4"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label103)
        Me.GroupBox4.Controls.Add(Me.Label104)
        Me.GroupBox4.Controls.Add(Me.Label105)
        Me.GroupBox4.Controls.Add(Me.Label106)
        Me.GroupBox4.Controls.Add(Me.Label107)
        Me.GroupBox4.Controls.Add(Me.Label108)
        Me.GroupBox4.Controls.Add(Me.Label109)
        Me.GroupBox4.Controls.Add(Me.Label110)
        Me.GroupBox4.Controls.Add(Me.Label111)
        Me.GroupBox4.Controls.Add(Me.Label112)
        Me.GroupBox4.Controls.Add(Me.Label113)
        Me.GroupBox4.Controls.Add(Me.Label114)
        Me.GroupBox4.Controls.Add(Me.Label115)
        Me.GroupBox4.Controls.Add(Me.Label116)
        Me.GroupBox4.Controls.Add(Me.Label117)
        Me.GroupBox4.Controls.Add(Me.Label118)
        Me.GroupBox4.Controls.Add(Me.HScrollBar9)
        Me.GroupBox4.Controls.Add(Me.HScrollBar10)
        Me.GroupBox4.Controls.Add(Me.HScrollBar11)
        Me.GroupBox4.Controls.Add(Me.HScrollBar12)
        Me.GroupBox4.Controls.Add(Me.HScrollBar13)
        Me.GroupBox4.Controls.Add(Me.HScrollBar14)
        Me.GroupBox4.Controls.Add(Me.HScrollBar15)
        Me.GroupBox4.Controls.Add(Me.HScrollBar16)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(213, 239)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Light Levels"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 217)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(20, 13)
        Me.Label103.TabIndex = 63
        Me.Label103.Text = "S8"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(182, 218)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(25, 13)
        Me.Label104.TabIndex = 40
        Me.Label104.Text = "255"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(6, 191)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(20, 13)
        Me.Label105.TabIndex = 62
        Me.Label105.Text = "S7"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(182, 191)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(25, 13)
        Me.Label106.TabIndex = 39
        Me.Label106.Text = "255"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 163)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 13)
        Me.Label107.TabIndex = 61
        Me.Label107.Text = "S6"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(182, 164)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(25, 13)
        Me.Label108.TabIndex = 38
        Me.Label108.Text = "255"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 136)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(20, 13)
        Me.Label109.TabIndex = 60
        Me.Label109.Text = "S5"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(182, 137)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(25, 13)
        Me.Label110.TabIndex = 37
        Me.Label110.Text = "255"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 109)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(20, 13)
        Me.Label111.TabIndex = 59
        Me.Label111.Text = "S4"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(182, 110)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(25, 13)
        Me.Label112.TabIndex = 36
        Me.Label112.Text = "255"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 82)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(20, 13)
        Me.Label113.TabIndex = 58
        Me.Label113.Text = "S3"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(182, 83)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(25, 13)
        Me.Label114.TabIndex = 35
        Me.Label114.Text = "255"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(6, 55)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(20, 13)
        Me.Label115.TabIndex = 57
        Me.Label115.Text = "S2"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(182, 56)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(25, 13)
        Me.Label116.TabIndex = 34
        Me.Label116.Text = "255"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(6, 29)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(20, 13)
        Me.Label117.TabIndex = 56
        Me.Label117.Text = "S1"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(182, 29)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(25, 13)
        Me.Label118.TabIndex = 26
        Me.Label118.Text = "255"
        '
        'HScrollBar9
        '
        Me.HScrollBar9.Location = New System.Drawing.Point(29, 218)
        Me.HScrollBar9.Maximum = 109
        Me.HScrollBar9.Name = "HScrollBar9"
        Me.HScrollBar9.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar9.TabIndex = 33
        '
        'HScrollBar10
        '
        Me.HScrollBar10.Location = New System.Drawing.Point(29, 191)
        Me.HScrollBar10.Maximum = 109
        Me.HScrollBar10.Name = "HScrollBar10"
        Me.HScrollBar10.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar10.TabIndex = 32
        '
        'HScrollBar11
        '
        Me.HScrollBar11.Location = New System.Drawing.Point(29, 164)
        Me.HScrollBar11.Maximum = 109
        Me.HScrollBar11.Name = "HScrollBar11"
        Me.HScrollBar11.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar11.TabIndex = 31
        '
        'HScrollBar12
        '
        Me.HScrollBar12.Location = New System.Drawing.Point(29, 137)
        Me.HScrollBar12.Maximum = 109
        Me.HScrollBar12.Name = "HScrollBar12"
        Me.HScrollBar12.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar12.TabIndex = 30
        '
        'HScrollBar13
        '
        Me.HScrollBar13.Location = New System.Drawing.Point(29, 110)
        Me.HScrollBar13.Maximum = 109
        Me.HScrollBar13.Name = "HScrollBar13"
        Me.HScrollBar13.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar13.TabIndex = 29
        '
        'HScrollBar14
        '
        Me.HScrollBar14.Location = New System.Drawing.Point(29, 83)
        Me.HScrollBar14.Maximum = 109
        Me.HScrollBar14.Name = "HScrollBar14"
        Me.HScrollBar14.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar14.TabIndex = 28
        '
        'HScrollBar15
        '
        Me.HScrollBar15.Location = New System.Drawing.Point(29, 56)
        Me.HScrollBar15.Maximum = 109
        Me.HScrollBar15.Name = "HScrollBar15"
        Me.HScrollBar15.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar15.TabIndex = 27
        '
        'HScrollBar16
        '
        Me.HScrollBar16.Location = New System.Drawing.Point(29, 29)
        Me.HScrollBar16.Maximum = 109
        Me.HScrollBar16.Name = "HScrollBar16"
        Me.HScrollBar16.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar16.TabIndex = 26
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Silver
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(60, 16)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(94, 25)
        Me.Label119.TabIndex = 26
        Me.Label119.Text = "Output 3"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label120)
        Me.GroupBox6.Controls.Add(Me.Label121)
        Me.GroupBox6.Controls.Add(Me.Label122)
        Me.GroupBox6.Controls.Add(Me.Label123)
        Me.GroupBox6.Controls.Add(Me.Label124)
        Me.GroupBox6.Controls.Add(Me.Label125)
        Me.GroupBox6.Controls.Add(Me.Label126)
        Me.GroupBox6.Controls.Add(Me.Label127)
        Me.GroupBox6.Controls.Add(Me.Label128)
        Me.GroupBox6.Controls.Add(Me.Label129)
        Me.GroupBox6.Controls.Add(Me.Label130)
        Me.GroupBox6.Controls.Add(Me.Label131)
        Me.GroupBox6.Controls.Add(Me.Label132)
        Me.GroupBox6.Controls.Add(Me.Label133)
        Me.GroupBox6.Controls.Add(Me.Label134)
        Me.GroupBox6.Controls.Add(Me.Label135)
        Me.GroupBox6.Controls.Add(Me.HScrollBar17)
        Me.GroupBox6.Controls.Add(Me.HScrollBar18)
        Me.GroupBox6.Controls.Add(Me.HScrollBar19)
        Me.GroupBox6.Controls.Add(Me.HScrollBar20)
        Me.GroupBox6.Controls.Add(Me.HScrollBar21)
        Me.GroupBox6.Controls.Add(Me.HScrollBar22)
        Me.GroupBox6.Controls.Add(Me.HScrollBar23)
        Me.GroupBox6.Controls.Add(Me.HScrollBar24)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(213, 239)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Light Levels"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 217)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(20, 13)
        Me.Label120.TabIndex = 55
        Me.Label120.Text = "S8"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(182, 218)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(25, 13)
        Me.Label121.TabIndex = 40
        Me.Label121.Text = "255"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 191)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(20, 13)
        Me.Label122.TabIndex = 54
        Me.Label122.Text = "S7"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(182, 191)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(25, 13)
        Me.Label123.TabIndex = 39
        Me.Label123.Text = "255"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 163)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(20, 13)
        Me.Label124.TabIndex = 53
        Me.Label124.Text = "S6"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(182, 164)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(25, 13)
        Me.Label125.TabIndex = 38
        Me.Label125.Text = "255"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 136)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(20, 13)
        Me.Label126.TabIndex = 52
        Me.Label126.Text = "S5"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(182, 137)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(25, 13)
        Me.Label127.TabIndex = 37
        Me.Label127.Text = "255"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 109)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(20, 13)
        Me.Label128.TabIndex = 51
        Me.Label128.Text = "S4"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(182, 110)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(25, 13)
        Me.Label129.TabIndex = 36
        Me.Label129.Text = "255"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(6, 82)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(20, 13)
        Me.Label130.TabIndex = 50
        Me.Label130.Text = "S3"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(182, 83)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(25, 13)
        Me.Label131.TabIndex = 35
        Me.Label131.Text = "255"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(6, 55)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(20, 13)
        Me.Label132.TabIndex = 49
        Me.Label132.Text = "S2"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(182, 56)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(25, 13)
        Me.Label133.TabIndex = 34
        Me.Label133.Text = "255"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(6, 29)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(20, 13)
        Me.Label134.TabIndex = 48
        Me.Label134.Text = "S1"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(182, 29)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(25, 13)
        Me.Label135.TabIndex = 26
        Me.Label135.Text = "255"
        '
        'HScrollBar17
        '
        Me.HScrollBar17.Location = New System.Drawing.Point(29, 218)
        Me.HScrollBar17.Maximum = 109
        Me.HScrollBar17.Name = "HScrollBar17"
        Me.HScrollBar17.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar17.TabIndex = 33
        '
        'HScrollBar18
        '
        Me.HScrollBar18.Location = New System.Drawing.Point(29, 191)
        Me.HScrollBar18.Maximum = 109
        Me.HScrollBar18.Name = "HScrollBar18"
        Me.HScrollBar18.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar18.TabIndex = 32
        '
        'HScrollBar19
        '
        Me.HScrollBar19.Location = New System.Drawing.Point(29, 164)
        Me.HScrollBar19.Maximum = 109
        Me.HScrollBar19.Name = "HScrollBar19"
        Me.HScrollBar19.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar19.TabIndex = 31
        '
        'HScrollBar20
        '
        Me.HScrollBar20.Location = New System.Drawing.Point(29, 137)
        Me.HScrollBar20.Maximum = 109
        Me.HScrollBar20.Name = "HScrollBar20"
        Me.HScrollBar20.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar20.TabIndex = 30
        '
        'HScrollBar21
        '
        Me.HScrollBar21.Location = New System.Drawing.Point(29, 110)
        Me.HScrollBar21.Maximum = 109
        Me.HScrollBar21.Name = "HScrollBar21"
        Me.HScrollBar21.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar21.TabIndex = 29
        '
        'HScrollBar22
        '
        Me.HScrollBar22.Location = New System.Drawing.Point(29, 83)
        Me.HScrollBar22.Maximum = 109
        Me.HScrollBar22.Name = "HScrollBar22"
        Me.HScrollBar22.Size = New System.Drawing.Size(150, 12)
        Me.HScrollBar22.TabIndex = 28
        '
        'HScrollBar23
        '
        Me.HScrollBar23.Location = New System.Drawing.Point(29, 56)
        Me.HScrollBar23.Maximum = 109
        Me.HScrollBar23.Name = "HScrollBar23"
    End Sub

End Class
