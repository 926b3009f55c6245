<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPannel_01_03b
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
        Me.rbDSI = New System.Windows.Forms.RadioButton
        Me.rbDALI = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.nudAddress1 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress2 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress3 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress4 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress5 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress6 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress7 = New System.Windows.Forms.NumericUpDown
        Me.nudAddress8 = New System.Windows.Forms.NumericUpDown
        Me.chkSequentialAddress = New System.Windows.Forms.CheckBox
        Me.gbAddress = New System.Windows.Forms.GroupBox
        Me.gbMinMax = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblMax8 = New System.Windows.Forms.Label
        Me.lblMax7 = New System.Windows.Forms.Label
        Me.lblMax6 = New System.Windows.Forms.Label
        Me.lblMax5 = New System.Windows.Forms.Label
        Me.lblMax4 = New System.Windows.Forms.Label
        Me.lblMax3 = New System.Windows.Forms.Label
        Me.lblMax2 = New System.Windows.Forms.Label
        Me.lblMax1 = New System.Windows.Forms.Label
        Me.lblMin8 = New System.Windows.Forms.Label
        Me.lblMin7 = New System.Windows.Forms.Label
        Me.lblMin6 = New System.Windows.Forms.Label
        Me.lblMin5 = New System.Windows.Forms.Label
        Me.lblMin4 = New System.Windows.Forms.Label
        Me.lblMin3 = New System.Windows.Forms.Label
        Me.lblMin2 = New System.Windows.Forms.Label
        Me.lblMin1 = New System.Windows.Forms.Label
        Me.hsbMax8 = New System.Windows.Forms.HScrollBar
        Me.hsbMax7 = New System.Windows.Forms.HScrollBar
        Me.hsbMax6 = New System.Windows.Forms.HScrollBar
        Me.hsbMax5 = New System.Windows.Forms.HScrollBar
        Me.hsbMax4 = New System.Windows.Forms.HScrollBar
        Me.hsbMax3 = New System.Windows.Forms.HScrollBar
        Me.hsbMax2 = New System.Windows.Forms.HScrollBar
        Me.hsbMax1 = New System.Windows.Forms.HScrollBar
        Me.hsbMin8 = New System.Windows.Forms.HScrollBar
        Me.hsbMin7 = New System.Windows.Forms.HScrollBar
        Me.hsbMin6 = New System.Windows.Forms.HScrollBar
        Me.hsbMin5 = New System.Windows.Forms.HScrollBar
        Me.hsbMin4 = New System.Windows.Forms.HScrollBar
        Me.hsbMin3 = New System.Windows.Forms.HScrollBar
        Me.hsbMin2 = New System.Windows.Forms.HScrollBar
        Me.hsbMin1 = New System.Windows.Forms.HScrollBar
        Me.chkAllLevelsSame = New System.Windows.Forms.CheckBox
        Me.gb_DimRange = New System.Windows.Forms.GroupBox
        Me.chk_0Per_8 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_7 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_6 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_5 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_4 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_3 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_2 = New System.Windows.Forms.CheckBox
        Me.chk_0Per_1 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_8 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_7 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_8 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_6 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_7 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_5 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_6 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_4 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_5 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_4 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_3 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_3 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_2 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_2 = New System.Windows.Forms.CheckBox
        Me.chk_3Per_1 = New System.Windows.Forms.CheckBox
        Me.chk_1Per_1 = New System.Windows.Forms.CheckBox
        CType(Me.nudAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAddress.SuspendLayout()
        Me.gbMinMax.SuspendLayout()
        Me.gb_DimRange.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbDSI
        '
        Me.rbDSI.AutoSize = True
        Me.rbDSI.Location = New System.Drawing.Point(114, 37)
        Me.rbDSI.Name = "rbDSI"
        Me.rbDSI.Size = New System.Drawing.Size(43, 17)
        Me.rbDSI.TabIndex = 0
        Me.rbDSI.TabStop = True
        Me.rbDSI.Text = "DSI"
        Me.rbDSI.UseVisualStyleBackColor = True
        '
        'rbDALI
        '
        Me.rbDALI.AutoSize = True
        Me.rbDALI.Location = New System.Drawing.Point(163, 37)
        Me.rbDALI.Name = "rbDALI"
        Me.rbDALI.Size = New System.Drawing.Size(49, 17)
        Me.rbDALI.TabIndex = 1
        Me.rbDALI.TabStop = True
        Me.rbDALI.Text = "DALI"
        Me.rbDALI.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Output Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Output 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Output 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Output 3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Output 4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Output 5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Output 6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(35, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Output 7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(35, 246)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Output 8"
        '
        'nudAddress1
        '
        Me.nudAddress1.Location = New System.Drawing.Point(103, 41)
        Me.nudAddress1.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress1.Name = "nudAddress1"
        Me.nudAddress1.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress1.TabIndex = 11
        Me.nudAddress1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress1.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress2
        '
        Me.nudAddress2.Location = New System.Drawing.Point(103, 70)
        Me.nudAddress2.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress2.Name = "nudAddress2"
        Me.nudAddress2.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress2.TabIndex = 12
        Me.nudAddress2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress2.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress3
        '
        Me.nudAddress3.Location = New System.Drawing.Point(103, 99)
        Me.nudAddress3.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress3.Name = "nudAddress3"
        Me.nudAddress3.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress3.TabIndex = 13
        Me.nudAddress3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress3.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress4
        '
        Me.nudAddress4.Location = New System.Drawing.Point(103, 128)
        Me.nudAddress4.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress4.Name = "nudAddress4"
        Me.nudAddress4.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress4.TabIndex = 14
        Me.nudAddress4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress4.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress5
        '
        Me.nudAddress5.Location = New System.Drawing.Point(103, 157)
        Me.nudAddress5.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress5.Name = "nudAddress5"
        Me.nudAddress5.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress5.TabIndex = 15
        Me.nudAddress5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress5.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress6
        '
        Me.nudAddress6.Location = New System.Drawing.Point(103, 186)
        Me.nudAddress6.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress6.Name = "nudAddress6"
        Me.nudAddress6.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress6.TabIndex = 16
        Me.nudAddress6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress6.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress7
        '
        Me.nudAddress7.Location = New System.Drawing.Point(103, 215)
        Me.nudAddress7.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress7.Name = "nudAddress7"
        Me.nudAddress7.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress7.TabIndex = 17
        Me.nudAddress7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress7.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress8
        '
        Me.nudAddress8.Location = New System.Drawing.Point(103, 244)
        Me.nudAddress8.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress8.Name = "nudAddress8"
        Me.nudAddress8.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress8.TabIndex = 18
        Me.nudAddress8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress8.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'chkSequentialAddress
        '
        Me.chkSequentialAddress.AutoSize = True
        Me.chkSequentialAddress.Location = New System.Drawing.Point(240, 39)
        Me.chkSequentialAddress.Name = "chkSequentialAddress"
        Me.chkSequentialAddress.Size = New System.Drawing.Size(117, 17)
        Me.chkSequentialAddress.TabIndex = 19
        Me.chkSequentialAddress.Text = "Sequential Address"
        Me.chkSequentialAddress.UseVisualStyleBackColor = True
        '
        'gbAddress
        '
        Me.gbAddress.Controls.Add(Me.nudAddress3)
        Me.gbAddress.Controls.Add(Me.Label2)
        Me.gbAddress.Controls.Add(Me.nudAddress8)
        Me.gbAddress.Controls.Add(Me.Label3)
        Me.gbAddress.Controls.Add(Me.nudAddress7)
        Me.gbAddress.Controls.Add(Me.Label4)
        Me.gbAddress.Controls.Add(Me.nudAddress6)
        Me.gbAddress.Controls.Add(Me.Label5)
        Me.gbAddress.Controls.Add(Me.nudAddress5)
        Me.gbAddress.Controls.Add(Me.Label6)
        Me.gbAddress.Controls.Add(Me.nudAddress4)
        Me.gbAddress.Controls.Add(Me.Label7)
        Me.gbAddress.Controls.Add(Me.Label8)
        Me.gbAddress.Controls.Add(Me.nudAddress2)
        Me.gbAddress.Controls.Add(Me.Label9)
        Me.gbAddress.Controls.Add(Me.nudAddress1)
        Me.gbAddress.Location = New System.Drawing.Point(45, 79)
        Me.gbAddress.Name = "gbAddress"
        Me.gbAddress.Size = New System.Drawing.Size(207, 306)
        Me.gbAddress.TabIndex = 20
        Me.gbAddress.TabStop = False
        Me.gbAddress.Text = "Address"
        '
        'gbMinMax
        '
        Me.gbMinMax.Controls.Add(Me.Label27)
        Me.gbMinMax.Controls.Add(Me.Label26)
        Me.gbMinMax.Controls.Add(Me.lblMax8)
        Me.gbMinMax.Controls.Add(Me.lblMax7)
        Me.gbMinMax.Controls.Add(Me.lblMax6)
        Me.gbMinMax.Controls.Add(Me.lblMax5)
        Me.gbMinMax.Controls.Add(Me.lblMax4)
        Me.gbMinMax.Controls.Add(Me.lblMax3)
        Me.gbMinMax.Controls.Add(Me.lblMax2)
        Me.gbMinMax.Controls.Add(Me.lblMax1)
        Me.gbMinMax.Controls.Add(Me.lblMin8)
        Me.gbMinMax.Controls.Add(Me.lblMin7)
        Me.gbMinMax.Controls.Add(Me.lblMin6)
        Me.gbMinMax.Controls.Add(Me.lblMin5)
        Me.gbMinMax.Controls.Add(Me.lblMin4)
        Me.gbMinMax.Controls.Add(Me.lblMin3)
        Me.gbMinMax.Controls.Add(Me.lblMin2)
        Me.gbMinMax.Controls.Add(Me.lblMin1)
        Me.gbMinMax.Controls.Add(Me.hsbMax8)
        Me.gbMinMax.Controls.Add(Me.hsbMax7)
        Me.gbMinMax.Controls.Add(Me.hsbMax6)
        Me.gbMinMax.Controls.Add(Me.hsbMax5)
        Me.gbMinMax.Controls.Add(Me.hsbMax4)
        Me.gbMinMax.Controls.Add(Me.hsbMax3)
        Me.gbMinMax.Controls.Add(Me.hsbMax2)
        Me.gbMinMax.Controls.Add(Me.hsbMax1)
        Me.gbMinMax.Controls.Add(Me.hsbMin8)
        Me.gbMinMax.Controls.Add(Me.hsbMin7)
        Me.gbMinMax.Controls.Add(Me.hsbMin6)
        Me.gbMinMax.Controls.Add(Me.hsbMin5)
        Me.gbMinMax.Controls.Add(Me.hsbMin4)
        Me.gbMinMax.Controls.Add(Me.hsbMin3)
        Me.gbMinMax.Controls.Add(Me.hsbMin2)
        Me.gbMinMax.Controls.Add(Me.hsbMin1)
        Me.gbMinMax.Location = New System.Drawing.Point(258, 79)
        Me.gbMinMax.Name = "gbMinMax"
        Me.gbMinMax.Size = New System.Drawing.Size(523, 306)
        Me.gbMinMax.TabIndex = 21
        Me.gbMinMax.TabStop = False
        Me.gbMinMax.Text = "Minimum and Maximum Light Levels"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(337, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 13)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Maximum Level"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(72, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 13)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "Minimum Level"
        '
        'lblMax8
        '
        Me.lblMax8.AutoSize = True
        Me.lblMax8.Location = New System.Drawing.Point(477, 244)
        Me.lblMax8.Name = "lblMax8"
        Me.lblMax8.Size = New System.Drawing.Size(25, 13)
        Me.lblMax8.TabIndex = 32
        Me.lblMax8.Text = "100"
        '
        'lblMax7
        '
        Me.lblMax7.AutoSize = True
        Me.lblMax7.Location = New System.Drawing.Point(477, 215)
        Me.lblMax7.Name = "lblMax7"
        Me.lblMax7.Size = New System.Drawing.Size(25, 13)
        Me.lblMax7.TabIndex = 31
        Me.lblMax7.Text = "100"
        '
        'lblMax6
        '
        Me.lblMax6.AutoSize = True
        Me.lblMax6.Location = New System.Drawing.Point(477, 186)
        Me.lblMax6.Name = "lblMax6"
        Me.lblMax6.Size = New System.Drawing.Size(25, 13)
        Me.lblMax6.TabIndex = 30
        Me.lblMax6.Text = "100"
        '
        'lblMax5
        '
        Me.lblMax5.AutoSize = True
        Me.lblMax5.Location = New System.Drawing.Point(477, 157)
        Me.lblMax5.Name = "lblMax5"
        Me.lblMax5.Size = New System.Drawing.Size(25, 13)
        Me.lblMax5.TabIndex = 29
        Me.lblMax5.Text = "100"
        '
        'lblMax4
        '
        Me.lblMax4.AutoSize = True
        Me.lblMax4.Location = New System.Drawing.Point(477, 128)
        Me.lblMax4.Name = "lblMax4"
        Me.lblMax4.Size = New System.Drawing.Size(25, 13)
        Me.lblMax4.TabIndex = 28
        Me.lblMax4.Text = "100"
        '
        'lblMax3
        '
        Me.lblMax3.AutoSize = True
        Me.lblMax3.Location = New System.Drawing.Point(477, 99)
        Me.lblMax3.Name = "lblMax3"
        Me.lblMax3.Size = New System.Drawing.Size(25, 13)
        Me.lblMax3.TabIndex = 27
        Me.lblMax3.Text = "100"
        '
        'lblMax2
        '
        Me.lblMax2.AutoSize = True
        Me.lblMax2.Location = New System.Drawing.Point(477, 70)
        Me.lblMax2.Name = "lblMax2"
        Me.lblMax2.Size = New System.Drawing.Size(25, 13)
        Me.lblMax2.TabIndex = 26
        Me.lblMax2.Text = "100"
        '
        'lblMax1
        '
        Me.lblMax1.AutoSize = True
        Me.lblMax1.Location = New System.Drawing.Point(477, 41)
        Me.lblMax1.Name = "lblMax1"
        Me.lblMax1.Size = New System.Drawing.Size(25, 13)
        Me.lblMax1.TabIndex = 25
        Me.lblMax1.Text = "100"
        '
        'lblMin8
        '
        Me.lblMin8.AutoSize = True
        Me.lblMin8.Location = New System.Drawing.Point(216, 244)
        Me.lblMin8.Name = "lblMin8"
        Me.lblMin8.Size = New System.Drawing.Size(25, 13)
        Me.lblMin8.TabIndex = 24
        Me.lblMin8.Text = "100"
        '
        'lblMin7
        '
        Me.lblMin7.AutoSize = True
        Me.lblMin7.Location = New System.Drawing.Point(216, 215)
        Me.lblMin7.Name = "lblMin7"
        Me.lblMin7.Size = New System.Drawing.Size(25, 13)
        Me.lblMin7.TabIndex = 23
        Me.lblMin7.Text = "100"
        '
        'lblMin6
        '
        Me.lblMin6.AutoSize = True
        Me.lblMin6.Location = New System.Drawing.Point(216, 186)
        Me.lblMin6.Name = "lblMin6"
        Me.lblMin6.Size = New System.Drawing.Size(25, 13)
        Me.lblMin6.TabIndex = 22
        Me.lblMin6.Text = "100"
        '
        'lblMin5
        '
        Me.lblMin5.AutoSize = True
        Me.lblMin5.Location = New System.Drawing.Point(216, 157)
        Me.lblMin5.Name = "lblMin5"
        Me.lblMin5.Size = New System.Drawing.Size(25, 13)
        Me.lblMin5.TabIndex = 21
        Me.lblMin5.Text = "100"
        '
        'lblMin4
        '
        Me.lblMin4.AutoSize = True
        Me.lblMin4.Location = New System.Drawing.Point(216, 128)
        Me.lblMin4.Name = "lblMin4"
        Me.lblMin4.Size = New System.Drawing.Size(25, 13)
        Me.lblMin4.TabIndex = 20
        Me.lblMin4.Text = "100"
        '
        'lblMin3
        '
        Me.lblMin3.AutoSize = True
        Me.lblMin3.Location = New System.Drawing.Point(216, 99)
        Me.lblMin3.Name = "lblMin3"
        Me.lblMin3.Size = New System.Drawing.Size(25, 13)
        Me.lblMin3.TabIndex = 19
        Me.lblMin3.Text = "100"
        '
        'lblMin2
        '
        Me.lblMin2.AutoSize = True
        Me.lblMin2.Location = New System.Drawing.Point(216, 70)
        Me.lblMin2.Name = "lblMin2"
        Me.lblMin2.Size = New System.Drawing.Size(25, 13)
        Me.lblMin2.TabIndex = 18
        Me.lblMin2.Text = "100"
        '
        'lblMin1
        '
        Me.lblMin1.AutoSize = True
        Me.lblMin1.Location = New System.Drawing.Point(216, 41)
        Me.lblMin1.Name = "lblMin1"
        Me.lblMin1.Size = New System.Drawing.Size(25, 13)
        Me.lblMin1.TabIndex = 17
        Me.lblMin1.Text = "100"
        '
        'hsbMax8
        '
        Me.hsbMax8.Location = New System.Drawing.Point(274, 242)
        Me.hsbMax8.Maximum = 264
        Me.hsbMax8.Minimum = 30
        Me.hsbMax8.Name = "hsbMax8"
        Me.hsbMax8.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax8.TabIndex = 16
        Me.hsbMax8.Value = 30
        '
        'hsbMax7
        '
        Me.hsbMax7.Location = New System.Drawing.Point(274, 213)
        Me.hsbMax7.Maximum = 264
        Me.hsbMax7.Minimum = 30
        Me.hsbMax7.Name = "hsbMax7"
        Me.hsbMax7.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax7.TabIndex = 15
        Me.hsbMax7.Value = 30
        '
        'hsbMax6
        '
        Me.hsbMax6.Location = New System.Drawing.Point(274, 184)
        Me.hsbMax6.Maximum = 264
        Me.hsbMax6.Minimum = 30
        Me.hsbMax6.Name = "hsbMax6"
        Me.hsbMax6.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax6.TabIndex = 14
        Me.hsbMax6.Value = 30
        '
        'hsbMax5
        '
        Me.hsbMax5.Location = New System.Drawing.Point(274, 155)
        Me.hsbMax5.Maximum = 264
        Me.hsbMax5.Minimum = 30
        Me.hsbMax5.Name = "hsbMax5"
        Me.hsbMax5.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax5.TabIndex = 13
        Me.hsbMax5.Value = 30
        '
        'hsbMax4
        '
        Me.hsbMax4.Location = New System.Drawing.Point(274, 126)
        Me.hsbMax4.Maximum = 264
        Me.hsbMax4.Minimum = 30
        Me.hsbMax4.Name = "hsbMax4"
        Me.hsbMax4.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax4.TabIndex = 12
        Me.hsbMax4.Value = 30
        '
        'hsbMax3
        '
        Me.hsbMax3.Location = New System.Drawing.Point(274, 97)
        Me.hsbMax3.Maximum = 264
        Me.hsbMax3.Minimum = 30
        Me.hsbMax3.Name = "hsbMax3"
        Me.hsbMax3.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax3.TabIndex = 11
        Me.hsbMax3.Value = 30
        '
        'hsbMax2
        '
        Me.hsbMax2.Location = New System.Drawing.Point(274, 68)
        Me.hsbMax2.Maximum = 264
        Me.hsbMax2.Minimum = 30
        Me.hsbMax2.Name = "hsbMax2"
        Me.hsbMax2.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax2.TabIndex = 10
        Me.hsbMax2.Value = 30
        '
        'hsbMax1
        '
        Me.hsbMax1.Location = New System.Drawing.Point(274, 39)
        Me.hsbMax1.Maximum = 264
        Me.hsbMax1.Minimum = 30
        Me.hsbMax1.Name = "hsbMax1"
        Me.hsbMax1.Size = New System.Drawing.Size(200, 17)
        Me.hsbMax1.TabIndex = 9
        Me.hsbMax1.Value = 30
        '
        'hsbMin8
        '
        Me.hsbMin8.Location = New System.Drawing.Point(13, 242)
        Me.hsbMin8.Maximum = 234
        Me.hsbMin8.Name = "hsbMin8"
        Me.hsbMin8.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin8.TabIndex = 8
        Me.hsbMin8.Value = 1
        '
        'hsbMin7
        '
        Me.hsbMin7.Location = New System.Drawing.Point(13, 213)
        Me.hsbMin7.Maximum = 234
        Me.hsbMin7.Name = "hsbMin7"
        Me.hsbMin7.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin7.TabIndex = 7
        Me.hsbMin7.Value = 1
        '
        'hsbMin6
        '
        Me.hsbMin6.Location = New System.Drawing.Point(13, 184)
        Me.hsbMin6.Maximum = 234
        Me.hsbMin6.Name = "hsbMin6"
        Me.hsbMin6.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin6.TabIndex = 6
        Me.hsbMin6.Value = 1
        '
        'hsbMin5
        '
        Me.hsbMin5.Location = New System.Drawing.Point(13, 155)
        Me.hsbMin5.Maximum = 234
        Me.hsbMin5.Name = "hsbMin5"
        Me.hsbMin5.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin5.TabIndex = 5
        Me.hsbMin5.Value = 1
        '
        'hsbMin4
        '
        Me.hsbMin4.Location = New System.Drawing.Point(13, 126)
        Me.hsbMin4.Maximum = 234
        Me.hsbMin4.Name = "hsbMin4"
        Me.hsbMin4.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin4.TabIndex = 4
        Me.hsbMin4.Value = 1
        '
        'hsbMin3
        '
        Me.hsbMin3.Location = New System.Drawing.Point(13, 97)
        Me.hsbMin3.Maximum = 234
        Me.hsbMin3.Name = "hsbMin3"
        Me.hsbMin3.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin3.TabIndex = 3
        Me.hsbMin3.Value = 1
        '
        'hsbMin2
        '
        Me.hsbMin2.Location = New System.Drawing.Point(13, 68)
        Me.hsbMin2.Maximum = 234
        Me.hsbMin2.Name = "hsbMin2"
        Me.hsbMin2.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin2.TabIndex = 2
        Me.hsbMin2.Value = 1
        '
        'hsbMin1
        '
        Me.hsbMin1.Location = New System.Drawing.Point(13, 39)
        Me.hsbMin1.Maximum = 234
        Me.hsbMin1.Name = "hsbMin1"
        Me.hsbMin1.Size = New System.Drawing.Size(200, 17)
        Me.hsbMin1.TabIndex = 1
        Me.hsbMin1.Value = 1
        '
        'chkAllLevelsSame
        '
        Me.chkAllLevelsSame.AutoSize = True
        Me.chkAllLevelsSame.Location = New System.Drawing.Point(363, 39)
        Me.chkAllLevelsSame.Name = "chkAllLevelsSame"
        Me.chkAllLevelsSame.Size = New System.Drawing.Size(157, 17)
        Me.chkAllLevelsSame.TabIndex = 35
        Me.chkAllLevelsSame.Text = "Allow outputs to be different"
        Me.chkAllLevelsSame.UseVisualStyleBackColor = True
        '
        'gb_DimRange
        '
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_8)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_7)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_6)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_5)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_4)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_3)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_2)
        Me.gb_DimRange.Controls.Add(Me.chk_0Per_1)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_8)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_7)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_8)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_6)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_7)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_5)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_6)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_4)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_5)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_4)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_3)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_3)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_2)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_2)
        Me.gb_DimRange.Controls.Add(Me.chk_3Per_1)
        Me.gb_DimRange.Controls.Add(Me.chk_1Per_1)
        Me.gb_DimRange.Location = New System.Drawing.Point(788, 79)
        Me.gb_DimRange.Name = "gb_DimRange"
        Me.gb_DimRange.Size = New System.Drawing.Size(173, 306)
        Me.gb_DimRange.TabIndex = 22
        Me.gb_DimRange.TabStop = False
        Me.gb_DimRange.Text = "Dimming Range"
        '
        'chk_0Per_8
        '
        Me.chk_0Per_8.AutoSize = True
        Me.chk_0Per_8.Location = New System.Drawing.Point(11, 243)
        Me.chk_0Per_8.Name = "chk_0Per_8"
        Me.chk_0Per_8.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_8.TabIndex = 49
        Me.chk_0Per_8.Text = "0%"
        Me.chk_0Per_8.UseVisualStyleBackColor = True
        '
        'chk_0Per_7
        '
        Me.chk_0Per_7.AutoSize = True
        Me.chk_0Per_7.Location = New System.Drawing.Point(11, 214)
        Me.chk_0Per_7.Name = "chk_0Per_7"
        Me.chk_0Per_7.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_7.TabIndex = 50
        Me.chk_0Per_7.Text = "0%"
        Me.chk_0Per_7.UseVisualStyleBackColor = True
        '
        'chk_0Per_6
        '
        Me.chk_0Per_6.AutoSize = True
        Me.chk_0Per_6.Location = New System.Drawing.Point(11, 185)
        Me.chk_0Per_6.Name = "chk_0Per_6"
        Me.chk_0Per_6.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_6.TabIndex = 51
        Me.chk_0Per_6.Text = "0%"
        Me.chk_0Per_6.UseVisualStyleBackColor = True
        '
        'chk_0Per_5
        '
        Me.chk_0Per_5.AutoSize = True
        Me.chk_0Per_5.Location = New System.Drawing.Point(11, 156)
        Me.chk_0Per_5.Name = "chk_0Per_5"
        Me.chk_0Per_5.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_5.TabIndex = 52
        Me.chk_0Per_5.Text = "0%"
        Me.chk_0Per_5.UseVisualStyleBackColor = True
        '
        'chk_0Per_4
        '
        Me.chk_0Per_4.AutoSize = True
        Me.chk_0Per_4.Location = New System.Drawing.Point(11, 127)
        Me.chk_0Per_4.Name = "chk_0Per_4"
        Me.chk_0Per_4.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_4.TabIndex = 48
        Me.chk_0Per_4.Text = "0%"
        Me.chk_0Per_4.UseVisualStyleBackColor = True
        '
        'chk_0Per_3
        '
        Me.chk_0Per_3.AutoSize = True
        Me.chk_0Per_3.Location = New System.Drawing.Point(11, 98)
        Me.chk_0Per_3.Name = "chk_0Per_3"
        Me.chk_0Per_3.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_3.TabIndex = 47
        Me.chk_0Per_3.Text = "0%"
        Me.chk_0Per_3.UseVisualStyleBackColor = True
        '
        'chk_0Per_2
        '
        Me.chk_0Per_2.AutoSize = True
        Me.chk_0Per_2.Location = New System.Drawing.Point(11, 69)
        Me.chk_0Per_2.Name = "chk_0Per_2"
        Me.chk_0Per_2.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_2.TabIndex = 46
        Me.chk_0Per_2.Text = "0%"
        Me.chk_0Per_2.UseVisualStyleBackColor = True
        '
        'chk_0Per_1
        '
        Me.chk_0Per_1.AutoSize = True
        Me.chk_0Per_1.Location = New System.Drawing.Point(11, 39)
        Me.chk_0Per_1.Name = "chk_0Per_1"
        Me.chk_0Per_1.Size = New System.Drawing.Size(40, 17)
        Me.chk_0Per_1.TabIndex = 45
        Me.chk_0Per_1.Text = "0%"
        Me.chk_0Per_1.UseVisualStyleBackColor = True
        '
        'chk_3Per_8
        '
        Me.chk_3Per_8.AutoSize = True
        Me.chk_3Per_8.Location = New System.Drawing.Point(107, 243)
        Me.chk_3Per_8.Name = "chk_3Per_8"
        Me.chk_3Per_8.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_8.TabIndex = 36
        Me.chk_3Per_8.Text = "3%"
        Me.chk_3Per_8.UseVisualStyleBackColor = True
        '
        'chk_3Per_7
        '
        Me.chk_3Per_7.AutoSize = True
        Me.chk_3Per_7.Location = New System.Drawing.Point(107, 214)
        Me.chk_3Per_7.Name = "chk_3Per_7"
        Me.chk_3Per_7.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_7.TabIndex = 36
        Me.chk_3Per_7.Text = "3%"
        Me.chk_3Per_7.UseVisualStyleBackColor = True
        '
        'chk_1Per_8
        '
        Me.chk_1Per_8.AutoSize = True
        Me.chk_1Per_8.Location = New System.Drawing.Point(59, 243)
        Me.chk_1Per_8.Name = "chk_1Per_8"
        Me.chk_1Per_8.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_8.TabIndex = 35
        Me.chk_1Per_8.Text = "1%"
        Me.chk_1Per_8.UseVisualStyleBackColor = True
        '
        'chk_3Per_6
        '
        Me.chk_3Per_6.AutoSize = True
        Me.chk_3Per_6.Location = New System.Drawing.Point(107, 185)
        Me.chk_3Per_6.Name = "chk_3Per_6"
        Me.chk_3Per_6.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_6.TabIndex = 36
        Me.chk_3Per_6.Text = "3%"
        Me.chk_3Per_6.UseVisualStyleBackColor = True
        '
        'chk_1Per_7
        '
        Me.chk_1Per_7.AutoSize = True
        Me.chk_1Per_7.Location = New System.Drawing.Point(59, 214)
        Me.chk_1Per_7.Name = "chk_1Per_7"
        Me.chk_1Per_7.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_7.TabIndex = 35
        Me.chk_1Per_7.Text = "1%"
        Me.chk_1Per_7.UseVisualStyleBackColor = True
        '
        'chk_3Per_5
        '
        Me.chk_3Per_5.AutoSize = True
        Me.chk_3Per_5.Location = New System.Drawing.Point(107, 156)
        Me.chk_3Per_5.Name = "chk_3Per_5"
        Me.chk_3Per_5.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_5.TabIndex = 36
        Me.chk_3Per_5.Text = "3%"
        Me.chk_3Per_5.UseVisualStyleBackColor = True
        '
        'chk_1Per_6
        '
        Me.chk_1Per_6.AutoSize = True
        Me.chk_1Per_6.Location = New System.Drawing.Point(59, 185)
        Me.chk_1Per_6.Name = "chk_1Per_6"
        Me.chk_1Per_6.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_6.TabIndex = 35
        Me.chk_1Per_6.Text = "1%"
        Me.chk_1Per_6.UseVisualStyleBackColor = True
        '
        'chk_3Per_4
        '
        Me.chk_3Per_4.AutoSize = True
        Me.chk_3Per_4.Location = New System.Drawing.Point(107, 127)
        Me.chk_3Per_4.Name = "chk_3Per_4"
        Me.chk_3Per_4.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_4.TabIndex = 7
        Me.chk_3Per_4.Text = "3%"
        Me.chk_3Per_4.UseVisualStyleBackColor = True
        '
        'chk_1Per_5
        '
        Me.chk_1Per_5.AutoSize = True
        Me.chk_1Per_5.Location = New System.Drawing.Point(59, 156)
        Me.chk_1Per_5.Name = "chk_1Per_5"
        Me.chk_1Per_5.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_5.TabIndex = 35
        Me.chk_1Per_5.Text = "1%"
        Me.chk_1Per_5.UseVisualStyleBackColor = True
        '
        'chk_1Per_4
        '
        Me.chk_1Per_4.AutoSize = True
        Me.chk_1Per_4.Location = New System.Drawing.Point(59, 127)
        Me.chk_1Per_4.Name = "chk_1Per_4"
        Me.chk_1Per_4.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_4.TabIndex = 6
        Me.chk_1Per_4.Text = "1%"
        Me.chk_1Per_4.UseVisualStyleBackColor = True
        '
        'chk_3Per_3
        '
        Me.chk_3Per_3.AutoSize = True
        Me.chk_3Per_3.Location = New System.Drawing.Point(107, 98)
        Me.chk_3Per_3.Name = "chk_3Per_3"
        Me.chk_3Per_3.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_3.TabIndex = 5
        Me.chk_3Per_3.Text = "3%"
        Me.chk_3Per_3.UseVisualStyleBackColor = True
        '
        'chk_1Per_3
        '
        Me.chk_1Per_3.AutoSize = True
        Me.chk_1Per_3.Location = New System.Drawing.Point(59, 98)
        Me.chk_1Per_3.Name = "chk_1Per_3"
        Me.chk_1Per_3.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_3.TabIndex = 4
        Me.chk_1Per_3.Text = "1%"
        Me.chk_1Per_3.UseVisualStyleBackColor = True
        '
        'chk_3Per_2
        '
        Me.chk_3Per_2.AutoSize = True
        Me.chk_3Per_2.Location = New System.Drawing.Point(107, 69)
        Me.chk_3Per_2.Name = "chk_3Per_2"
        Me.chk_3Per_2.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_2.TabIndex = 3
        Me.chk_3Per_2.Text = "3%"
        Me.chk_3Per_2.UseVisualStyleBackColor = True
        '
        'chk_1Per_2
        '
        Me.chk_1Per_2.AutoSize = True
        Me.chk_1Per_2.Location = New System.Drawing.Point(59, 69)
        Me.chk_1Per_2.Name = "chk_1Per_2"
        Me.chk_1Per_2.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_2.TabIndex = 2
        Me.chk_1Per_2.Text = "1%"
        Me.chk_1Per_2.UseVisualStyleBackColor = True
        '
        'chk_3Per_1
        '
        Me.chk_3Per_1.AutoSize = True
        Me.chk_3Per_1.Location = New System.Drawing.Point(107, 39)
        Me.chk_3Per_1.Name = "chk_3Per_1"
        Me.chk_3Per_1.Size = New System.Drawing.Size(40, 17)
        Me.chk_3Per_1.TabIndex = 1
        Me.chk_3Per_1.Text = "3%"
        Me.chk_3Per_1.UseVisualStyleBackColor = True
        '
        'chk_1Per_1
        '
        Me.chk_1Per_1.AutoSize = True
        Me.chk_1Per_1.Location = New System.Drawing.Point(59, 39)
        Me.chk_1Per_1.Name = "chk_1Per_1"
        Me.chk_1Per_1.Size = New System.Drawing.Size(40, 17)
        Me.chk_1Per_1.TabIndex = 0
        Me.chk_1Per_1.Text = "1%"
        Me.chk_1Per_1.UseVisualStyleBackColor = True
        '
        'ControlPannel_01_03b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.chkAllLevelsSame)
        Me.Controls.Add(Me.gb_DimRange)
        Me.Controls.Add(Me.gbMinMax)
        Me.Controls.Add(Me.chkSequentialAddress)
        Me.Controls.Add(Me.gbAddress)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbDALI)
        Me.Controls.Add(Me.rbDSI)
        Me.Name = "ControlPannel_01_03b"
        Me.Size = New System.Drawing.Size(978, 410)
        CType(Me.nudAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAddress.ResumeLayout(False)
        Me.gbAddress.PerformLayout()
        Me.gbMinMax.ResumeLayout(False)
        Me.gbMinMax.PerformLayout()
        Me.gb_DimRange.ResumeLayout(False)
        Me.gb_DimRange.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbDSI As System.Windows.Forms.RadioButton
    Friend WithEvents rbDALI As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents nudAddress1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudAddress8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkSequentialAddress As System.Windows.Forms.CheckBox
    Friend WithEvents gbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents gbMinMax As System.Windows.Forms.GroupBox
    Friend WithEvents hsbMin8 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin7 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin6 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin5 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin4 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin3 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin2 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMin1 As System.Windows.Forms.HScrollBar
    Friend WithEvents lblMax8 As System.Windows.Forms.Label
    Friend WithEvents lblMax7 As System.Windows.Forms.Label
    Friend WithEvents lblMax6 As System.Windows.Forms.Label
    Friend WithEvents lblMax5 As System.Windows.Forms.Label
    Friend WithEvents lblMax4 As System.Windows.Forms.Label
    Friend WithEvents lblMax3 As System.Windows.Forms.Label
    Friend WithEvents lblMax2 As System.Windows.Forms.Label
    Friend WithEvents lblMax1 As System.Windows.Forms.Label
    Friend WithEvents lblMin8 As System.Windows.Forms.Label
    Friend WithEvents lblMin7 As System.Windows.Forms.Label
    Friend WithEvents lblMin6 As System.Windows.Forms.Label
    Friend WithEvents lblMin5 As System.Windows.Forms.Label
    Friend WithEvents lblMin4 As System.Windows.Forms.Label
    Friend WithEvents lblMin3 As System.Windows.Forms.Label
    Friend WithEvents lblMin2 As System.Windows.Forms.Label
    Friend WithEvents lblMin1 As System.Windows.Forms.Label
    Friend WithEvents hsbMax8 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax7 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax6 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax5 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax4 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax3 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax2 As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbMax1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents chkAllLevelsSame As System.Windows.Forms.CheckBox
    Friend WithEvents gb_DimRange As System.Windows.Forms.GroupBox
    Friend WithEvents chk_3Per_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_3Per_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_1Per_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_0Per_1 As System.Windows.Forms.CheckBox

End Class
