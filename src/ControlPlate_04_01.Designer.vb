<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPlate_04_01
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlPlate_04_01))
        Me.cmdStart = New System.Windows.Forms.Button
        Me.tmrOutputTimer = New System.Windows.Forms.Timer(Me.components)
        Me.cmd_SearchPlate = New System.Windows.Forms.Button
        Me.nudPlateNumber = New System.Windows.Forms.NumericUpDown
        Me.nudLED_Illumination = New System.Windows.Forms.NumericUpDown
        Me.nudLED_Backlight = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.label10 = New System.Windows.Forms.Label
        Me.gb_PlateSettings = New System.Windows.Forms.GroupBox
        Me.cmdWriteData = New System.Windows.Forms.Button
        Me.gb_Instuctions = New System.Windows.Forms.GroupBox
        Me.lbl_Instructions_1 = New System.Windows.Forms.Label
        Me.lbl_Instructions_7 = New System.Windows.Forms.Label
        Me.lbl_Instructions_6 = New System.Windows.Forms.Label
        Me.lbl_Instructions_5 = New System.Windows.Forms.Label
        Me.lbl_Instructions_4 = New System.Windows.Forms.Label
        Me.lbl_Instructions_3 = New System.Windows.Forms.Label
        Me.lbl_Instructions_2 = New System.Windows.Forms.Label
        CType(Me.nudPlateNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLED_Illumination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLED_Backlight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_PlateSettings.SuspendLayout()
        Me.gb_Instuctions.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdStart
        '
        Me.cmdStart.Location = New System.Drawing.Point(23, 32)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(114, 30)
        Me.cmdStart.TabIndex = 0
        Me.cmdStart.Text = "Start"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'tmrOutputTimer
        '
        Me.tmrOutputTimer.Interval = 300
        '
        'cmd_SearchPlate
        '
        Me.cmd_SearchPlate.Enabled = False
        Me.cmd_SearchPlate.Location = New System.Drawing.Point(23, 103)
        Me.cmd_SearchPlate.Name = "cmd_SearchPlate"
        Me.cmd_SearchPlate.Size = New System.Drawing.Size(114, 23)
        Me.cmd_SearchPlate.TabIndex = 4
        Me.cmd_SearchPlate.Text = "Search For Plate"
        Me.cmd_SearchPlate.UseVisualStyleBackColor = True
        '
        'nudPlateNumber
        '
        Me.nudPlateNumber.Location = New System.Drawing.Point(16, 42)
        Me.nudPlateNumber.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nudPlateNumber.Name = "nudPlateNumber"
        Me.nudPlateNumber.Size = New System.Drawing.Size(50, 20)
        Me.nudPlateNumber.TabIndex = 9
        Me.nudPlateNumber.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'nudLED_Illumination
        '
        Me.nudLED_Illumination.Location = New System.Drawing.Point(16, 85)
        Me.nudLED_Illumination.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudLED_Illumination.Name = "nudLED_Illumination"
        Me.nudLED_Illumination.Size = New System.Drawing.Size(50, 20)
        Me.nudLED_Illumination.TabIndex = 10
        Me.nudLED_Illumination.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'nudLED_Backlight
        '
        Me.nudLED_Backlight.Location = New System.Drawing.Point(16, 133)
        Me.nudLED_Backlight.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudLED_Backlight.Name = "nudLED_Backlight"
        Me.nudLED_Backlight.Size = New System.Drawing.Size(50, 20)
        Me.nudLED_Backlight.TabIndex = 11
        Me.nudLED_Backlight.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(72, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Plate Number (0-150)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(72, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "LED Illumination level (0-15)"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(72, 135)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(185, 13)
        Me.label10.TabIndex = 14
        Me.label10.Text = "LED Backlight Illumination level (0-15)"
        '
        'gb_PlateSettings
        '
        Me.gb_PlateSettings.Controls.Add(Me.Label2)
        Me.gb_PlateSettings.Controls.Add(Me.label10)
        Me.gb_PlateSettings.Controls.Add(Me.nudPlateNumber)
        Me.gb_PlateSettings.Controls.Add(Me.nudLED_Illumination)
        Me.gb_PlateSettings.Controls.Add(Me.Label1)
        Me.gb_PlateSettings.Controls.Add(Me.nudLED_Backlight)
        Me.gb_PlateSettings.Enabled = False
        Me.gb_PlateSettings.Location = New System.Drawing.Point(558, 32)
        Me.gb_PlateSettings.Name = "gb_PlateSettings"
        Me.gb_PlateSettings.Size = New System.Drawing.Size(293, 184)
        Me.gb_PlateSettings.TabIndex = 15
        Me.gb_PlateSettings.TabStop = False
        Me.gb_PlateSettings.Text = "Plate Settings"
        '
        'cmdWriteData
        '
        Me.cmdWriteData.Enabled = False
        Me.cmdWriteData.Location = New System.Drawing.Point(23, 74)
        Me.cmdWriteData.Name = "cmdWriteData"
        Me.cmdWriteData.Size = New System.Drawing.Size(114, 23)
        Me.cmdWriteData.TabIndex = 16
        Me.cmdWriteData.Text = "Write Settings"
        Me.cmdWriteData.UseVisualStyleBackColor = True
        '
        'gb_Instuctions
        '
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_1)
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_7)
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_6)
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_5)
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_4)
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_3)
        Me.gb_Instuctions.Controls.Add(Me.lbl_Instructions_2)
        Me.gb_Instuctions.Location = New System.Drawing.Point(23, 183)
        Me.gb_Instuctions.Name = "gb_Instuctions"
        Me.gb_Instuctions.Size = New System.Drawing.Size(425, 196)
        Me.gb_Instuctions.TabIndex = 17
        Me.gb_Instuctions.TabStop = False
        Me.gb_Instuctions.Text = "Instructions"
        '
        'lbl_Instructions_1
        '
        Me.lbl_Instructions_1.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_1.Name = "lbl_Instructions_1"
        Me.lbl_Instructions_1.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_1.TabIndex = 0
        Me.lbl_Instructions_1.Text = resources.GetString("lbl_Instructions_1.Text")
        Me.lbl_Instructions_1.Visible = False
        '
        'lbl_Instructions_7
        '
        Me.lbl_Instructions_7.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_7.Name = "lbl_Instructions_7"
        Me.lbl_Instructions_7.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_7.TabIndex = 2
        Me.lbl_Instructions_7.Text = "7"
        Me.lbl_Instructions_7.Visible = False
        '
        'lbl_Instructions_6
        '
        Me.lbl_Instructions_6.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_6.Name = "lbl_Instructions_6"
        Me.lbl_Instructions_6.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_6.TabIndex = 18
        Me.lbl_Instructions_6.Text = "6"
        Me.lbl_Instructions_6.Visible = False
        '
        'lbl_Instructions_5
        '
        Me.lbl_Instructions_5.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_5.Name = "lbl_Instructions_5"
        Me.lbl_Instructions_5.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_5.TabIndex = 19
        Me.lbl_Instructions_5.Text = "5"
        Me.lbl_Instructions_5.Visible = False
        '
        'lbl_Instructions_4
        '
        Me.lbl_Instructions_4.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_4.Name = "lbl_Instructions_4"
        Me.lbl_Instructions_4.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_4.TabIndex = 20
        Me.lbl_Instructions_4.Text = resources.GetString("lbl_Instructions_4.Text")
        Me.lbl_Instructions_4.Visible = False
        '
        'lbl_Instructions_3
        '
        Me.lbl_Instructions_3.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_3.Name = "lbl_Instructions_3"
        Me.lbl_Instructions_3.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_3.TabIndex = 21
        Me.lbl_Instructions_3.Text = resources.GetString("lbl_Instructions_3.Text")
        Me.lbl_Instructions_3.Visible = False
        '
        'lbl_Instructions_2
        '
        Me.lbl_Instructions_2.Location = New System.Drawing.Point(21, 34)
        Me.lbl_Instructions_2.Name = "lbl_Instructions_2"
        Me.lbl_Instructions_2.Size = New System.Drawing.Size(386, 145)
        Me.lbl_Instructions_2.TabIndex = 1
        Me.lbl_Instructions_2.Text = resources.GetString("lbl_Instructions_2.Text")
        Me.lbl_Instructions_2.Visible = False
        '
        'ControlPlate_04_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.gb_Instuctions)
        Me.Controls.Add(Me.cmdWriteData)
        Me.Controls.Add(Me.gb_PlateSettings)
        Me.Controls.Add(Me.cmd_SearchPlate)
        Me.Controls.Add(Me.cmdStart)
        Me.Name = "ControlPlate_04_01"
        Me.Size = New System.Drawing.Size(982, 414)
        CType(Me.nudPlateNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLED_Illumination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLED_Backlight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_PlateSettings.ResumeLayout(False)
        Me.gb_PlateSettings.PerformLayout()
        Me.gb_Instuctions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents tmrOutputTimer As System.Windows.Forms.Timer
    Friend WithEvents cmd_SearchPlate As System.Windows.Forms.Button
    Friend WithEvents nudPlateNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLED_Illumination As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLED_Backlight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents gb_PlateSettings As System.Windows.Forms.GroupBox
    Friend WithEvents cmdWriteData As System.Windows.Forms.Button
    Friend WithEvents gb_Instuctions As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_Instructions_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Instructions_7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Instructions_6 As System.Windows.Forms.Label
    Friend WithEvents lbl_Instructions_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Instructions_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Instructions_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Instructions_2 As System.Windows.Forms.Label

End Class
