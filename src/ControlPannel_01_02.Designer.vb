<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPannel_01_02
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Output1_ChanNumber = New System.Windows.Forms.NumericUpDown
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Output2_ChanNumber = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Output3_ChanNumber = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Output4_ChanNumber = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.rbCustom = New System.Windows.Forms.RadioButton
        Me.rb23 = New System.Windows.Forms.RadioButton
        Me.rb24 = New System.Windows.Forms.RadioButton
        Me.rb22 = New System.Windows.Forms.RadioButton
        Me.rb20 = New System.Windows.Forms.RadioButton
        Me.rb21 = New System.Windows.Forms.RadioButton
        Me.rb19 = New System.Windows.Forms.RadioButton
        Me.rb17 = New System.Windows.Forms.RadioButton
        Me.rb18 = New System.Windows.Forms.RadioButton
        Me.rb16 = New System.Windows.Forms.RadioButton
        Me.rb14 = New System.Windows.Forms.RadioButton
        Me.rb15 = New System.Windows.Forms.RadioButton
        Me.rb13 = New System.Windows.Forms.RadioButton
        Me.rb11 = New System.Windows.Forms.RadioButton
        Me.rb12 = New System.Windows.Forms.RadioButton
        Me.rb10 = New System.Windows.Forms.RadioButton
        Me.rb8 = New System.Windows.Forms.RadioButton
        Me.rb9 = New System.Windows.Forms.RadioButton
        Me.rb7 = New System.Windows.Forms.RadioButton
        Me.rb5 = New System.Windows.Forms.RadioButton
        Me.rb6 = New System.Windows.Forms.RadioButton
        Me.rb4 = New System.Windows.Forms.RadioButton
        Me.rb2 = New System.Windows.Forms.RadioButton
        Me.rb3 = New System.Windows.Forms.RadioButton
        Me.rb1 = New System.Windows.Forms.RadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.Output1_ChanNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Output2_ChanNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Output3_ChanNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Output4_ChanNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Output1_ChanNumber)
        Me.GroupBox1.Location = New System.Drawing.Point(500, 146)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(77, 139)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Output 1"
        '
        'Output1_ChanNumber
        '
        Me.Output1_ChanNumber.Location = New System.Drawing.Point(9, 97)
        Me.Output1_ChanNumber.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.Output1_ChanNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output1_ChanNumber.Name = "Output1_ChanNumber"
        Me.Output1_ChanNumber.Size = New System.Drawing.Size(56, 20)
        Me.Output1_ChanNumber.TabIndex = 0
        Me.Output1_ChanNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Output2_ChanNumber)
        Me.GroupBox2.Location = New System.Drawing.Point(583, 146)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(77, 139)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Output 2"
        '
        'Output2_ChanNumber
        '
        Me.Output2_ChanNumber.Location = New System.Drawing.Point(6, 97)
        Me.Output2_ChanNumber.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.Output2_ChanNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output2_ChanNumber.Name = "Output2_ChanNumber"
        Me.Output2_ChanNumber.Size = New System.Drawing.Size(56, 20)
        Me.Output2_ChanNumber.TabIndex = 0
        Me.Output2_ChanNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Output3_ChanNumber)
        Me.GroupBox3.Location = New System.Drawing.Point(666, 146)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(77, 139)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Output 3"
        '
        'Output3_ChanNumber
        '
        Me.Output3_ChanNumber.Location = New System.Drawing.Point(6, 97)
        Me.Output3_ChanNumber.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.Output3_ChanNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output3_ChanNumber.Name = "Output3_ChanNumber"
        Me.Output3_ChanNumber.Size = New System.Drawing.Size(56, 20)
        Me.Output3_ChanNumber.TabIndex = 0
        Me.Output3_ChanNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Output4_ChanNumber)
        Me.GroupBox4.Location = New System.Drawing.Point(749, 146)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(77, 139)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Output 4"
        '
        'Output4_ChanNumber
        '
        Me.Output4_ChanNumber.Location = New System.Drawing.Point(6, 97)
        Me.Output4_ChanNumber.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.Output4_ChanNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Output4_ChanNumber.Name = "Output4_ChanNumber"
        Me.Output4_ChanNumber.Size = New System.Drawing.Size(56, 20)
        Me.Output4_ChanNumber.TabIndex = 0
        Me.Output4_ChanNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(378, 247)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Channel number"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(578, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 25)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Dimmer Outputs"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.rbCustom)
        Me.GroupBox5.Controls.Add(Me.rb23)
        Me.GroupBox5.Controls.Add(Me.rb24)
        Me.GroupBox5.Controls.Add(Me.rb22)
        Me.GroupBox5.Controls.Add(Me.rb20)
        Me.GroupBox5.Controls.Add(Me.rb21)
        Me.GroupBox5.Controls.Add(Me.rb19)
        Me.GroupBox5.Controls.Add(Me.rb17)
        Me.GroupBox5.Controls.Add(Me.rb18)
        Me.GroupBox5.Controls.Add(Me.rb16)
        Me.GroupBox5.Controls.Add(Me.rb14)
        Me.GroupBox5.Controls.Add(Me.rb15)
        Me.GroupBox5.Controls.Add(Me.rb13)
        Me.GroupBox5.Controls.Add(Me.rb11)
        Me.GroupBox5.Controls.Add(Me.rb12)
        Me.GroupBox5.Controls.Add(Me.rb10)
        Me.GroupBox5.Controls.Add(Me.rb8)
        Me.GroupBox5.Controls.Add(Me.rb9)
        Me.GroupBox5.Controls.Add(Me.rb7)
        Me.GroupBox5.Controls.Add(Me.rb5)
        Me.GroupBox5.Controls.Add(Me.rb6)
        Me.GroupBox5.Controls.Add(Me.rb4)
        Me.GroupBox5.Controls.Add(Me.rb2)
        Me.GroupBox5.Controls.Add(Me.rb3)
        Me.GroupBox5.Controls.Add(Me.rb1)
        Me.GroupBox5.Location = New System.Drawing.Point(70, 80)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(175, 262)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Module Number"
        '
        'rbCustom
        '
        Me.rbCustom.AutoSize = True
        Me.rbCustom.Location = New System.Drawing.Point(27, 247)
        Me.rbCustom.Name = "rbCustom"
        Me.rbCustom.Size = New System.Drawing.Size(60, 17)
        Me.rbCustom.TabIndex = 31
        Me.rbCustom.TabStop = True
        Me.rbCustom.Text = "Custom"
        Me.rbCustom.UseVisualStyleBackColor = True
        Me.rbCustom.Visible = False
        '
        'rb23
        '
        Me.rb23.AutoSize = True
        Me.rb23.Location = New System.Drawing.Point(70, 224)
        Me.rb23.Name = "rb23"
        Me.rb23.Size = New System.Drawing.Size(37, 17)
        Me.rb23.TabIndex = 23
        Me.rb23.TabStop = True
        Me.rb23.Text = "23"
        Me.rb23.UseVisualStyleBackColor = True
        '
        'rb24
        '
        Me.rb24.AutoSize = True
        Me.rb24.Location = New System.Drawing.Point(113, 224)
        Me.rb24.Name = "rb24"
        Me.rb24.Size = New System.Drawing.Size(37, 17)
        Me.rb24.TabIndex = 22
        Me.rb24.TabStop = True
        Me.rb24.Text = "24"
        Me.rb24.UseVisualStyleBackColor = True
        '
        'rb22
        '
        Me.rb22.AutoSize = True
        Me.rb22.Location = New System.Drawing.Point(27, 224)
        Me.rb22.Name = "rb22"
        Me.rb22.Size = New System.Drawing.Size(37, 17)
        Me.rb22.TabIndex = 21
        Me.rb22.TabStop = True
        Me.rb22.Text = "22"
        Me.rb22.UseVisualStyleBackColor = True
        '
        'rb20
        '
        Me.rb20.AutoSize = True
        Me.rb20.Location = New System.Drawing.Point(70, 204)
        Me.rb20.Name = "rb20"
        Me.rb20.Size = New System.Drawing.Size(37, 17)
        Me.rb20.TabIndex = 20
        Me.rb20.TabStop = True
        Me.rb20.Text = "20"
        Me.rb20.UseVisualStyleBackColor = True
        '
        'rb21
        '
        Me.rb21.AutoSize = True
        Me.rb21.Location = New System.Drawing.Point(113, 204)
        Me.rb21.Name = "rb21"
        Me.rb21.Size = New System.Drawing.Size(37, 17)
        Me.rb21.TabIndex = 19
        Me.rb21.TabStop = True
        Me.rb21.Text = "21"
        Me.rb21.UseVisualStyleBackColor = True
        '
        'rb19
        '
        Me.rb19.AutoSize = True
        Me.rb19.Location = New System.Drawing.Point(27, 204)
        Me.rb19.Name = "rb19"
        Me.rb19.Size = New System.Drawing.Size(37, 17)
        Me.rb19.TabIndex = 18
        Me.rb19.TabStop = True
        Me.rb19.Text = "19"
        Me.rb19.UseVisualStyleBackColor = True
        '
        'rb17
        '
        Me.rb17.AutoSize = True
        Me.rb17.Location = New System.Drawing.Point(70, 181)
        Me.rb17.Name = "rb17"
        Me.rb17.Size = New System.Drawing.Size(37, 17)
        Me.rb17.TabIndex = 17
        Me.rb17.TabStop = True
        Me.rb17.Text = "17"
        Me.rb17.UseVisualStyleBackColor = True
        '
        'rb18
        '
        Me.rb18.AutoSize = True
        Me.rb18.Location = New System.Drawing.Point(113, 181)
        Me.rb18.Name = "rb18"
        Me.rb18.Size = New System.Drawing.Size(37, 17)
        Me.rb18.TabIndex = 16
        Me.rb18.TabStop = True
        Me.rb18.Text = "18"
        Me.rb18.UseVisualStyleBackColor = True
        '
        'rb16
        '
        Me.rb16.AutoSize = True
        Me.rb16.Location = New System.Drawing.Point(27, 181)
        Me.rb16.Name = "rb16"
        Me.rb16.Size = New System.Drawing.Size(37, 17)
        Me.rb16.TabIndex = 15
        Me.rb16.TabStop = True
        Me.rb16.Text = "16"
        Me.rb16.UseVisualStyleBackColor = True
        '
        'rb14
        '
        Me.rb14.AutoSize = True
        Me.rb14.Location = New System.Drawing.Point(70, 158)
        Me.rb14.Name = "rb14"
        Me.rb14.Size = New System.Drawing.Size(37, 17)
        Me.rb14.TabIndex = 14
        Me.rb14.TabStop = True
        Me.rb14.Text = "14"
        Me.rb14.UseVisualStyleBackColor = True
        '
        'rb15
        '
        Me.rb15.AutoSize = True
        Me.rb15.Location = New System.Drawing.Point(113, 158)
        Me.rb15.Name = "rb15"
        Me.rb15.Size = New System.Drawing.Size(37, 17)
        Me.rb15.TabIndex = 13
        Me.rb15.TabStop = True
        Me.rb15.Text = "15"
        Me.rb15.UseVisualStyleBackColor = True
        '
        'rb13
        '
        Me.rb13.AutoSize = True
        Me.rb13.Location = New System.Drawing.Point(27, 158)
        Me.rb13.Name = "rb13"
        Me.rb13.Size = New System.Drawing.Size(37, 17)
        Me.rb13.TabIndex = 12
        Me.rb13.TabStop = True
        Me.rb13.Text = "13"
        Me.rb13.UseVisualStyleBackColor = True
        '
        'rb11
        '
        Me.rb11.AutoSize = True
        Me.rb11.Location = New System.Drawing.Point(70, 135)
        Me.rb11.Name = "rb11"
        Me.rb11.Size = New System.Drawing.Size(37, 17)
        Me.rb11.TabIndex = 11
        Me.rb11.TabStop = True
        Me.rb11.Text = "11"
        Me.rb11.UseVisualStyleBackColor = True
        '
        'rb12
        '
        Me.rb12.AutoSize = True
        Me.rb12.Location = New System.Drawing.Point(113, 135)
        Me.rb12.Name = "rb12"
        Me.rb12.Size = New System.Drawing.Size(37, 17)
        Me.rb12.TabIndex = 10
        Me.rb12.TabStop = True
        Me.rb12.Text = "12"
        Me.rb12.UseVisualStyleBackColor = True
        '
        'rb10
        '
        Me.rb10.AutoSize = True
        Me.rb10.Location = New System.Drawing.Point(27, 135)
        Me.rb10.Name = "rb10"
        Me.rb10.Size = New System.Drawing.Size(37, 17)
        Me.rb10.TabIndex = 9
        Me.rb10.TabStop = True
        Me.rb10.Text = "10"
        Me.rb10.UseVisualStyleBackColor = True
        '
        'rb8
        '
        Me.rb8.AutoSize = True
        Me.rb8.Location = New System.Drawing.Point(70, 112)
        Me.rb8.Name = "rb8"
        Me.rb8.Size = New System.Drawing.Size(31, 17)
        Me.rb8.TabIndex = 8
        Me.rb8.TabStop = True
        Me.rb8.Text = "8"
        Me.rb8.UseVisualStyleBackColor = True
        '
        'rb9
        '
        Me.rb9.AutoSize = True
        Me.rb9.Location = New System.Drawing.Point(113, 112)
        Me.rb9.Name = "rb9"
        Me.rb9.Size = New System.Drawing.Size(31, 17)
        Me.rb9.TabIndex = 7
        Me.rb9.TabStop = True
        Me.rb9.Text = "9"
        Me.rb9.UseVisualStyleBackColor = True
        '
        'rb7
        '
        Me.rb7.AutoSize = True
        Me.rb7.Location = New System.Drawing.Point(27, 112)
        Me.rb7.Name = "rb7"
        Me.rb7.Size = New System.Drawing.Size(31, 17)
        Me.rb7.TabIndex = 6
        Me.rb7.TabStop = True
        Me.rb7.Text = "7"
        Me.rb7.UseVisualStyleBackColor = True
        '
        'rb5
        '
        Me.rb5.AutoSize = True
        Me.rb5.Location = New System.Drawing.Point(70, 89)
        Me.rb5.Name = "rb5"
        Me.rb5.Size = New System.Drawing.Size(31, 17)
        Me.rb5.TabIndex = 5
        Me.rb5.TabStop = True
        Me.rb5.Text = "5"
        Me.rb5.UseVisualStyleBackColor = True
        '
        'rb6
        '
        Me.rb6.AutoSize = True
        Me.rb6.Location = New System.Drawing.Point(113, 89)
        Me.rb6.Name = "rb6"
        Me.rb6.Size = New System.Drawing.Size(31, 17)
        Me.rb6.TabIndex = 4
        Me.rb6.TabStop = True
        Me.rb6.Text = "6"
        Me.rb6.UseVisualStyleBackColor = True
        '
        'rb4
        '
        Me.rb4.AutoSize = True
        Me.rb4.Location = New System.Drawing.Point(27, 89)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(31, 17)
        Me.rb4.TabIndex = 3
        Me.rb4.TabStop = True
        Me.rb4.Text = "4"
        Me.rb4.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.AutoSize = True
        Me.rb2.Location = New System.Drawing.Point(70, 66)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(31, 17)
        Me.rb2.TabIndex = 2
        Me.rb2.TabStop = True
        Me.rb2.Text = "2"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.AutoSize = True
        Me.rb3.Location = New System.Drawing.Point(113, 66)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(31, 17)
        Me.rb3.TabIndex = 1
        Me.rb3.TabStop = True
        Me.rb3.Text = "3"
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.AutoSize = True
        Me.rb1.Location = New System.Drawing.Point(27, 66)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(31, 17)
        Me.rb1.TabIndex = 0
        Me.rb1.TabStop = True
        Me.rb1.Text = "1"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(92, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 25)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Quick Setup"
        '
        'ControlPannel_01_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ControlPannel_01_02"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Output1_ChanNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Output2_ChanNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Output3_ChanNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Output4_ChanNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Output1_ChanNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Output2_ChanNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Output3_ChanNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Output4_ChanNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rb23 As System.Windows.Forms.RadioButton
    Friend WithEvents rb24 As System.Windows.Forms.RadioButton
    Friend WithEvents rb22 As System.Windows.Forms.RadioButton
    Friend WithEvents rb20 As System.Windows.Forms.RadioButton
    Friend WithEvents rb21 As System.Windows.Forms.RadioButton
    Friend WithEvents rb19 As System.Windows.Forms.RadioButton
    Friend WithEvents rb17 As System.Windows.Forms.RadioButton
    Friend WithEvents rb18 As System.Windows.Forms.RadioButton
    Friend WithEvents rb16 As System.Windows.Forms.RadioButton
    Friend WithEvents rb14 As System.Windows.Forms.RadioButton
    Friend WithEvents rb15 As System.Windows.Forms.RadioButton
    Friend WithEvents rb13 As System.Windows.Forms.RadioButton
    Friend WithEvents rb11 As System.Windows.Forms.RadioButton
    Friend WithEvents rb12 As System.Windows.Forms.RadioButton
    Friend WithEvents rb10 As System.Windows.Forms.RadioButton
    Friend WithEvents rb8 As System.Windows.Forms.RadioButton
    Friend WithEvents rb9 As System.Windows.Forms.RadioButton
    Friend WithEvents rb7 As System.Windows.Forms.RadioButton
    Friend WithEvents rb5 As System.Windows.Forms.RadioButton
    Friend WithEvents rb6 As System.Windows.Forms.RadioButton
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbCustom As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
