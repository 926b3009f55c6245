Partial Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblOP4Scene2
        '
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
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.gb_OP4_MinMax)
        Me.TabPage4.Controls.Add(Me.gb_OP3_MinMax)
        Me.TabPage4.Controls.Add(Me.gb_OP2_MinMax)
        Me.TabPage4.Controls.Add(Me.gb_OP1_MinMax)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(968, 310)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Min Max Output Levels"
        '
        'gb_OP4_MinMax
        '
        Me.gb_OP4_MinMax.Controls.Add(Me.pan_DimRange_4)
        Me.gb_OP4_MinMax.Controls.Add(Me.lbl_MinLevel_OP4)
        Me.gb_OP4_MinMax.Controls.Add(Me.Label170)
        Me.gb_OP4_MinMax.Controls.Add(Me.lbl_MaxLevel_OP4)
        Me.gb_OP4_MinMax.Controls.Add(Me.vsb_MinLevel_OP4)
        Me.gb_OP4_MinMax.Controls.Add(Me.Label173)
        Me.gb_OP4_MinMax.Controls.Add(Me.vsb_MaxLevel_OP4)
        Me.gb_OP4_MinMax.Controls.Add(Me.Label174)
        Me.gb_OP4_MinMax.Controls.Add(Me.Label176)
        Me.gb_OP4_MinMax.Controls.Add(Me.Label175)
        Me.gb_OP4_MinMax.Location = New System.Drawing.Point(736, 6)
        Me.gb_OP4_MinMax.Name = "gb_OP4_MinMax"
        Me.gb_OP4_MinMax.Size = New System.Drawing.Size(225, 298)
        Me.gb_OP4_MinMax.TabIndex = 11
        Me.gb_OP4_MinMax.TabStop = False
        '
        'pan_DimRange_4
        '
        Me.pan_DimRange_4.Controls.Add(Me.Label165)
        Me.pan_DimRange_4.Controls.Add(Me.rb_0Per_4)
        Me.pan_DimRange_4.Controls.Add(Me.rb_3Per_4)
        Me.pan_DimRange_4.Controls.Add(Me.rb_1Per_4)
        Me.pan_DimRange_4.Location = New System.Drawing.Point(6, 229)
        Me.pan_DimRange_4.Name = "pan_DimRange_4"
        Me.pan_DimRange_4.Size = New System.Drawing.Size(207, 30)
        Me.pan_DimRange_4.TabIndex = 63
        Me.pan_DimRange_4.Visible = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(4, 5)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(60, 13)
        Me.Label165.TabIndex = 50
        Me.Label165.Text = "Dim Range"
        '
        'rb_0Per_4
        '
        Me.rb_0Per_4.AutoSize = True
        Me.rb_0Per_4.Location = New System.Drawing.Point(70, 3)
        Me.rb_0Per_4.Name = "rb_0Per_4"
        Me.rb_0Per_4.Size = New System.Drawing.Size(39, 17)
        Me.rb_0Per_4.TabIndex = 47
        Me.rb_0Per_4.TabStop = True
        Me.rb_0Per_4.Text = "0%"
        Me.rb_0Per_4.UseVisualStyleBackColor = True
        '
        'rb_3Per_4
        '
        Me.rb_3Per_4.AutoSize = True
        Me.rb_3Per_4.Location = New System.Drawing.Point(164, 3)
        Me.rb_3Per_4.Name = "rb_3Per_4"
        Me.rb_3Per_4.Size = New System.Drawing.Size(39, 17)
        Me.rb_3Per_4.TabIndex = 49
        Me.rb_3Per_4.TabStop = True
        Me.rb_3Per_4.Text = "3%"
        Me.rb_3Per_4.UseVisualStyleBackColor = True
        '
        'rb_1Per_4
        '
        Me.rb_1Per_4.AutoSize = True
        Me.rb_1Per_4.Location = New System.Drawing.Point(117, 3)
        Me.rb_1Per_4.Name = "rb_1Per_4"
        Me.rb_1Per_4.Size = New System.Drawing.Size(39, 17)
        Me.rb_1Per_4.TabIndex = 48
        Me.rb_1Per_4.TabStop = True
        Me.rb_1Per_4.Text = "1%"
        Me.rb_1Per_4.UseVisualStyleBackColor = True
        '
        'lbl_MinLevel_OP4
        '
        Me.lbl_MinLevel_OP4.AutoSize = True
        Me.lbl_MinLevel_OP4.Location = New System.Drawing.Point(69, 213)
        Me.lbl_MinLevel_OP4.Name = "lbl_MinLevel_OP4"
        Me.lbl_MinLevel_OP4.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MinLevel_OP4.TabIndex = 62
        Me.lbl_MinLevel_OP4.Text = "255"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Silver
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(57, 16)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(94, 25)
        Me.Label170.TabIndex = 27
        Me.Label170.Text = "Output 4"
        '
        'lbl_MaxLevel_OP4
        '
        Me.lbl_MaxLevel_OP4.AutoSize = True
        Me.lbl_MaxLevel_OP4.Location = New System.Drawing.Point(133, 213)
        Me.lbl_MaxLevel_OP4.Name = "lbl_MaxLevel_OP4"
        Me.lbl_MaxLevel_OP4.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MaxLevel_OP4.TabIndex = 61
        Me.lbl_MaxLevel_OP4.Text = "255"
        '
        'vsb_MinLevel_OP4
        '
        Me.vsb_MinLevel_OP4.Location = New System.Drawing.Point(72, 50)
        Me.vsb_MinLevel_OP4.Maximum = 264
        Me.vsb_MinLevel_OP4.Name = "vsb_MinLevel_OP4"
        Me.vsb_MinLevel_OP4.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MinLevel_OP4.TabIndex = 56
        Me.vsb_MinLevel_OP4.Value = 1
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(156, 104)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(54, 26)
        Me.Label173.TabIndex = 60
        Me.Label173.Text = "Maximum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'vsb_MaxLevel_OP4
        '
        Me.vsb_MaxLevel_OP4.Location = New System.Drawing.Point(136, 50)
        Me.vsb_MaxLevel_OP4.Maximum = 264
        Me.vsb_MaxLevel_OP4.Name = "vsb_MaxLevel_OP4"
        Me.vsb_MaxLevel_OP4.Size = New System.Drawing.Size(15, 153)
        Me.vsb_MaxLevel_OP4.TabIndex = 57
        Me.vsb_MaxLevel_OP4.Value = 1
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(12, 104)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(49, 26)
        Me.Label174.TabIndex = 59
        Me.Label174.Text = "Minmum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Level"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(99, 51)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(25, 13)
        Me.Label176.TabIndex = 55
        Me.Label176.Text = "255"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(105, 191)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(13, 13)
        Me.Label175.TabIndex = 58
        Me.Label175.Text = "0"
        '
        'gb_OP3_MinMax
        '
        Me.gb_OP3_MinMax.Controls.Add(Me.pan_DimRange_3)
        Me.gb_OP3_MinMax.Controls.Add(Me.lbl_MinLevel_OP3)
        Me.gb_OP3_MinMax.Controls.Add(Me.Label187)
        Me.gb_OP3_MinMax.Controls.Add(Me.lbl_MaxLevel_OP3)
        Me.gb_OP3_MinMax.Controls.Add(Me.vsb_MinLevel_OP3)
        Me.gb_OP3_MinMax.Controls.Add(Me.Label166)
        Me.gb_OP3_MinMax.Controls.Add(Me.vsb_MaxLevel_OP3)
        Me.gb_OP3_MinMax.Controls.Add(Me.Label167)
        Me.gb_OP3_MinMax.Controls.Add(Me.Label169)
        Me.gb_OP3_MinMax.Controls.Add(Me.Label168)
        Me.gb_OP3_MinMax.Location = New System.Drawing.Point(493, 6)
        Me.gb_OP3_MinMax.Name = "gb_OP3_MinMax"
        Me.gb_OP3_MinMax.Size = New System.Drawing.Size(225, 298)
        Me.gb_OP3_MinMax.TabIndex = 13
        Me.gb_OP3_MinMax.TabStop = False
        '
        'pan_DimRange_3
        '
        Me.pan_DimRange_3.Controls.Add(Me.Label164)
        Me.pan_DimRange_3.Controls.Add(Me.rb_0Per_3)
        Me.pan_DimRange_3.Controls.Add(Me.rb_3Per_3)
        Me.pan_DimRange_3.Controls.Add(Me.rb_1Per_3)
        Me.pan_DimRange_3.Location = New System.Drawing.Point(6, 229)
        Me.pan_DimRange_3.Name = "pan_DimRange_3"
        Me.pan_DimRange_3.Size = New System.Drawing.Size(207, 30)
        Me.pan_DimRange_3.TabIndex = 57
        Me.pan_DimRange_3.Visible = False
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(4, 5)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(60, 13)
        Me.Label164.TabIndex = 50
        Me.Label164.Text = "Dim Range"
        '
        'rb_0Per_3
        '
        Me.rb_0Per_3.AutoSize = True
        Me.rb_0Per_3.Location = New System.Drawing.Point(70, 3)
        Me.rb_0Per_3.Name = "rb_0Per_3"
        Me.rb_0Per_3.Size = New System.Drawing.Size(39, 17)
        Me.rb_0Per_3.TabIndex = 47
        Me.rb_0Per_3.TabStop = True
        Me.rb_0Per_3.Text = "0%"
        Me.rb_0Per_3.UseVisualStyleBackColor = True
        '
        'rb_3Per_3
        '
        Me.rb_3Per_3.AutoSize = True
        Me.rb_3Per_3.Location = New System.Drawing.Point(164, 3)
        Me.rb_3Per_3.Name = "rb_3Per_3"
        Me.rb_3Per_3.Size = New System.Drawing.Size(39, 17)
        Me.rb_3Per_3.TabIndex = 49
        Me.rb_3Per_3.TabStop = True
        Me.rb_3Per_3.Text = "3%"
        Me.rb_3Per_3.UseVisualStyleBackColor = True
        '
        'rb_1Per_3
        '
        Me.rb_1Per_3.AutoSize = True
        Me.rb_1Per_3.Location = New System.Drawing.Point(117, 3)
        Me.rb_1Per_3.Name = "rb_1Per_3"
        Me.rb_1Per_3.Size = New System.Drawing.Size(39, 17)
        Me.rb_1Per_3.TabIndex = 48
        Me.rb_1Per_3.TabStop = True
        Me.rb_1Per_3.Text = "1%"
        Me.rb_1Per_3.UseVisualStyleBackColor = True
        '
        'lbl_MinLevel_OP3
        '
        Me.lbl_MinLevel_OP3.AutoSize = True
        Me.lbl_MinLevel_OP3.Location = New System.Drawing.Point(72, 213)
        Me.lbl_MinLevel_OP3.Name = "lbl_MinLevel_OP3"
        Me.lbl_MinLevel_OP3.Size = New System.Drawing.Size(25, 13)
        Me.lbl_MinLevel_OP3.TabIndex = 54
    End Sub

End Class
