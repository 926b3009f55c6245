<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPannel_05_01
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
        Me.gb_Address = New System.Windows.Forms.GroupBox
        Me.rb_16 = New System.Windows.Forms.RadioButton
        Me.rb_15 = New System.Windows.Forms.RadioButton
        Me.rb_14 = New System.Windows.Forms.RadioButton
        Me.rb_13 = New System.Windows.Forms.RadioButton
        Me.rb_12 = New System.Windows.Forms.RadioButton
        Me.rb_11 = New System.Windows.Forms.RadioButton
        Me.rb_10 = New System.Windows.Forms.RadioButton
        Me.rb_09 = New System.Windows.Forms.RadioButton
        Me.rb_08 = New System.Windows.Forms.RadioButton
        Me.rb_07 = New System.Windows.Forms.RadioButton
        Me.rb_06 = New System.Windows.Forms.RadioButton
        Me.rb_05 = New System.Windows.Forms.RadioButton
        Me.rb_04 = New System.Windows.Forms.RadioButton
        Me.rb_03 = New System.Windows.Forms.RadioButton
        Me.rb_02 = New System.Windows.Forms.RadioButton
        Me.rb_01 = New System.Windows.Forms.RadioButton
        Me.gb_Type = New System.Windows.Forms.GroupBox
        Me.rbNoAddress = New System.Windows.Forms.RadioButton
        Me.rbAddress = New System.Windows.Forms.RadioButton
        Me.rbDisable = New System.Windows.Forms.RadioButton
        Me.gb_Address.SuspendLayout()
        Me.gb_Type.SuspendLayout()
        Me.SuspendLayout()
        '
        'gb_Address
        '
        Me.gb_Address.Controls.Add(Me.rb_16)
        Me.gb_Address.Controls.Add(Me.rb_15)
        Me.gb_Address.Controls.Add(Me.rb_14)
        Me.gb_Address.Controls.Add(Me.rb_13)
        Me.gb_Address.Controls.Add(Me.rb_12)
        Me.gb_Address.Controls.Add(Me.rb_11)
        Me.gb_Address.Controls.Add(Me.rb_10)
        Me.gb_Address.Controls.Add(Me.rb_09)
        Me.gb_Address.Controls.Add(Me.rb_08)
        Me.gb_Address.Controls.Add(Me.rb_07)
        Me.gb_Address.Controls.Add(Me.rb_06)
        Me.gb_Address.Controls.Add(Me.rb_05)
        Me.gb_Address.Controls.Add(Me.rb_04)
        Me.gb_Address.Controls.Add(Me.rb_03)
        Me.gb_Address.Controls.Add(Me.rb_02)
        Me.gb_Address.Controls.Add(Me.rb_01)
        Me.gb_Address.Location = New System.Drawing.Point(227, 87)
        Me.gb_Address.Name = "gb_Address"
        Me.gb_Address.Size = New System.Drawing.Size(139, 254)
        Me.gb_Address.TabIndex = 0
        Me.gb_Address.TabStop = False
        Me.gb_Address.Text = "Address"
        '
        'rb_16
        '
        Me.rb_16.AutoSize = True
        Me.rb_16.Location = New System.Drawing.Point(80, 209)
        Me.rb_16.Name = "rb_16"
        Me.rb_16.Size = New System.Drawing.Size(37, 17)
        Me.rb_16.TabIndex = 15
        Me.rb_16.TabStop = True
        Me.rb_16.Text = "16"
        Me.rb_16.UseVisualStyleBackColor = True
        '
        'rb_15
        '
        Me.rb_15.AutoSize = True
        Me.rb_15.Location = New System.Drawing.Point(80, 184)
        Me.rb_15.Name = "rb_15"
        Me.rb_15.Size = New System.Drawing.Size(37, 17)
        Me.rb_15.TabIndex = 14
        Me.rb_15.TabStop = True
        Me.rb_15.Text = "15"
        Me.rb_15.UseVisualStyleBackColor = True
        '
        'rb_14
        '
        Me.rb_14.AutoSize = True
        Me.rb_14.Location = New System.Drawing.Point(80, 159)
        Me.rb_14.Name = "rb_14"
        Me.rb_14.Size = New System.Drawing.Size(37, 17)
        Me.rb_14.TabIndex = 13
        Me.rb_14.TabStop = True
        Me.rb_14.Text = "14"
        Me.rb_14.UseVisualStyleBackColor = True
        '
        'rb_13
        '
        Me.rb_13.AutoSize = True
        Me.rb_13.Location = New System.Drawing.Point(80, 134)
        Me.rb_13.Name = "rb_13"
        Me.rb_13.Size = New System.Drawing.Size(37, 17)
        Me.rb_13.TabIndex = 12
        Me.rb_13.TabStop = True
        Me.rb_13.Text = "13"
        Me.rb_13.UseVisualStyleBackColor = True
        '
        'rb_12
        '
        Me.rb_12.AutoSize = True
        Me.rb_12.Location = New System.Drawing.Point(80, 109)
        Me.rb_12.Name = "rb_12"
        Me.rb_12.Size = New System.Drawing.Size(37, 17)
        Me.rb_12.TabIndex = 11
        Me.rb_12.TabStop = True
        Me.rb_12.Text = "12"
        Me.rb_12.UseVisualStyleBackColor = True
        '
        'rb_11
        '
        Me.rb_11.AutoSize = True
        Me.rb_11.Location = New System.Drawing.Point(80, 84)
        Me.rb_11.Name = "rb_11"
        Me.rb_11.Size = New System.Drawing.Size(37, 17)
        Me.rb_11.TabIndex = 10
        Me.rb_11.TabStop = True
        Me.rb_11.Text = "11"
        Me.rb_11.UseVisualStyleBackColor = True
        '
        'rb_10
        '
        Me.rb_10.AutoSize = True
        Me.rb_10.Location = New System.Drawing.Point(80, 59)
        Me.rb_10.Name = "rb_10"
        Me.rb_10.Size = New System.Drawing.Size(37, 17)
        Me.rb_10.TabIndex = 9
        Me.rb_10.TabStop = True
        Me.rb_10.Text = "10"
        Me.rb_10.UseVisualStyleBackColor = True
        '
        'rb_09
        '
        Me.rb_09.AutoSize = True
        Me.rb_09.Location = New System.Drawing.Point(80, 34)
        Me.rb_09.Name = "rb_09"
        Me.rb_09.Size = New System.Drawing.Size(37, 17)
        Me.rb_09.TabIndex = 8
        Me.rb_09.TabStop = True
        Me.rb_09.Text = "09"
        Me.rb_09.UseVisualStyleBackColor = True
        '
        'rb_08
        '
        Me.rb_08.AutoSize = True
        Me.rb_08.Location = New System.Drawing.Point(20, 209)
        Me.rb_08.Name = "rb_08"
        Me.rb_08.Size = New System.Drawing.Size(37, 17)
        Me.rb_08.TabIndex = 7
        Me.rb_08.TabStop = True
        Me.rb_08.Text = "08"
        Me.rb_08.UseVisualStyleBackColor = True
        '
        'rb_07
        '
        Me.rb_07.AutoSize = True
        Me.rb_07.Location = New System.Drawing.Point(20, 184)
        Me.rb_07.Name = "rb_07"
        Me.rb_07.Size = New System.Drawing.Size(37, 17)
        Me.rb_07.TabIndex = 6
        Me.rb_07.TabStop = True
        Me.rb_07.Text = "07"
        Me.rb_07.UseVisualStyleBackColor = True
        '
        'rb_06
        '
        Me.rb_06.AutoSize = True
        Me.rb_06.Location = New System.Drawing.Point(20, 159)
        Me.rb_06.Name = "rb_06"
        Me.rb_06.Size = New System.Drawing.Size(37, 17)
        Me.rb_06.TabIndex = 5
        Me.rb_06.TabStop = True
        Me.rb_06.Text = "06"
        Me.rb_06.UseVisualStyleBackColor = True
        '
        'rb_05
        '
        Me.rb_05.AutoSize = True
        Me.rb_05.Location = New System.Drawing.Point(20, 134)
        Me.rb_05.Name = "rb_05"
        Me.rb_05.Size = New System.Drawing.Size(37, 17)
        Me.rb_05.TabIndex = 4
        Me.rb_05.TabStop = True
        Me.rb_05.Text = "05"
        Me.rb_05.UseVisualStyleBackColor = True
        '
        'rb_04
        '
        Me.rb_04.AutoSize = True
        Me.rb_04.Location = New System.Drawing.Point(20, 109)
        Me.rb_04.Name = "rb_04"
        Me.rb_04.Size = New System.Drawing.Size(37, 17)
        Me.rb_04.TabIndex = 3
        Me.rb_04.TabStop = True
        Me.rb_04.Text = "04"
        Me.rb_04.UseVisualStyleBackColor = True
        '
        'rb_03
        '
        Me.rb_03.AutoSize = True
        Me.rb_03.Location = New System.Drawing.Point(20, 84)
        Me.rb_03.Name = "rb_03"
        Me.rb_03.Size = New System.Drawing.Size(37, 17)
        Me.rb_03.TabIndex = 2
        Me.rb_03.TabStop = True
        Me.rb_03.Text = "03"
        Me.rb_03.UseVisualStyleBackColor = True
        '
        'rb_02
        '
        Me.rb_02.AutoSize = True
        Me.rb_02.Location = New System.Drawing.Point(20, 59)
        Me.rb_02.Name = "rb_02"
        Me.rb_02.Size = New System.Drawing.Size(37, 17)
        Me.rb_02.TabIndex = 1
        Me.rb_02.TabStop = True
        Me.rb_02.Text = "02"
        Me.rb_02.UseVisualStyleBackColor = True
        '
        'rb_01
        '
        Me.rb_01.AutoSize = True
        Me.rb_01.Location = New System.Drawing.Point(20, 34)
        Me.rb_01.Name = "rb_01"
        Me.rb_01.Size = New System.Drawing.Size(37, 17)
        Me.rb_01.TabIndex = 0
        Me.rb_01.TabStop = True
        Me.rb_01.Text = "01"
        Me.rb_01.UseVisualStyleBackColor = True
        '
        'gb_Type
        '
        Me.gb_Type.Controls.Add(Me.rbNoAddress)
        Me.gb_Type.Controls.Add(Me.rbAddress)
        Me.gb_Type.Controls.Add(Me.rbDisable)
        Me.gb_Type.Location = New System.Drawing.Point(393, 87)
        Me.gb_Type.Name = "gb_Type"
        Me.gb_Type.Size = New System.Drawing.Size(185, 126)
        Me.gb_Type.TabIndex = 1
        Me.gb_Type.TabStop = False
        Me.gb_Type.Text = "Type"
        Me.gb_Type.Visible = False
        '
        'rbNoAddress
        '
        Me.rbNoAddress.AutoSize = True
        Me.rbNoAddress.Location = New System.Drawing.Point(18, 84)
        Me.rbNoAddress.Name = "rbNoAddress"
        Me.rbNoAddress.Size = New System.Drawing.Size(80, 17)
        Me.rbNoAddress.TabIndex = 10
        Me.rbNoAddress.TabStop = True
        Me.rbNoAddress.Text = "No Address"
        Me.rbNoAddress.UseVisualStyleBackColor = True
        '
        'rbAddress
        '
        Me.rbAddress.AutoSize = True
        Me.rbAddress.Location = New System.Drawing.Point(18, 59)
        Me.rbAddress.Name = "rbAddress"
        Me.rbAddress.Size = New System.Drawing.Size(75, 17)
        Me.rbAddress.TabIndex = 9
        Me.rbAddress.TabStop = True
        Me.rbAddress.Text = "Addressed"
        Me.rbAddress.UseVisualStyleBackColor = True
        '
        'rbDisable
        '
        Me.rbDisable.AutoSize = True
        Me.rbDisable.Location = New System.Drawing.Point(18, 34)
        Me.rbDisable.Name = "rbDisable"
        Me.rbDisable.Size = New System.Drawing.Size(66, 17)
        Me.rbDisable.TabIndex = 8
        Me.rbDisable.TabStop = True
        Me.rbDisable.Text = "Disabled"
        Me.rbDisable.UseVisualStyleBackColor = True
        '
        'ControlPannel_05_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.gb_Type)
        Me.Controls.Add(Me.gb_Address)
        Me.Name = "ControlPannel_05_01"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.gb_Address.ResumeLayout(False)
        Me.gb_Address.PerformLayout()
        Me.gb_Type.ResumeLayout(False)
        Me.gb_Type.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gb_Address As System.Windows.Forms.GroupBox
    Friend WithEvents rb_16 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_15 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_14 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_13 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_12 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_11 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_10 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_09 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_08 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_07 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_06 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_05 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_04 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_03 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_02 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_01 As System.Windows.Forms.RadioButton
    Friend WithEvents gb_Type As System.Windows.Forms.GroupBox
    Friend WithEvents rbNoAddress As System.Windows.Forms.RadioButton
    Friend WithEvents rbAddress As System.Windows.Forms.RadioButton
    Friend WithEvents rbDisable As System.Windows.Forms.RadioButton

End Class
