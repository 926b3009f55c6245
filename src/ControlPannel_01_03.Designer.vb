<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPannel_01_03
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
        CType(Me.nudAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAddress8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label2.Location = New System.Drawing.Point(31, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Output 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Output 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Output 3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Output 4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Output 5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(31, 279)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Output 6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(31, 308)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Output 7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(31, 337)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Output 8"
        '
        'nudAddress1
        '
        Me.nudAddress1.Location = New System.Drawing.Point(99, 132)
        Me.nudAddress1.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress1.Name = "nudAddress1"
        Me.nudAddress1.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress1.TabIndex = 11
        Me.nudAddress1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress1.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress2
        '
        Me.nudAddress2.Location = New System.Drawing.Point(99, 161)
        Me.nudAddress2.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress2.Name = "nudAddress2"
        Me.nudAddress2.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress2.TabIndex = 12
        Me.nudAddress2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress2.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress3
        '
        Me.nudAddress3.Location = New System.Drawing.Point(99, 190)
        Me.nudAddress3.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress3.Name = "nudAddress3"
        Me.nudAddress3.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress3.TabIndex = 13
        Me.nudAddress3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress3.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress4
        '
        Me.nudAddress4.Location = New System.Drawing.Point(99, 219)
        Me.nudAddress4.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress4.Name = "nudAddress4"
        Me.nudAddress4.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress4.TabIndex = 14
        Me.nudAddress4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress4.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress5
        '
        Me.nudAddress5.Location = New System.Drawing.Point(99, 248)
        Me.nudAddress5.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress5.Name = "nudAddress5"
        Me.nudAddress5.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress5.TabIndex = 15
        Me.nudAddress5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress5.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress6
        '
        Me.nudAddress6.Location = New System.Drawing.Point(99, 277)
        Me.nudAddress6.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress6.Name = "nudAddress6"
        Me.nudAddress6.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress6.TabIndex = 16
        Me.nudAddress6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress6.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress7
        '
        Me.nudAddress7.Location = New System.Drawing.Point(99, 306)
        Me.nudAddress7.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.nudAddress7.Name = "nudAddress7"
        Me.nudAddress7.Size = New System.Drawing.Size(64, 20)
        Me.nudAddress7.TabIndex = 17
        Me.nudAddress7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudAddress7.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'nudAddress8
        '
        Me.nudAddress8.Location = New System.Drawing.Point(99, 335)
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
        Me.chkSequentialAddress.Location = New System.Drawing.Point(266, 39)
        Me.chkSequentialAddress.Name = "chkSequentialAddress"
        Me.chkSequentialAddress.Size = New System.Drawing.Size(117, 17)
        Me.chkSequentialAddress.TabIndex = 19
        Me.chkSequentialAddress.Text = "Sequential Address"
        Me.chkSequentialAddress.UseVisualStyleBackColor = True
        '
        'ControlPannel_01_03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Controls.Add(Me.chkSequentialAddress)
        Me.Controls.Add(Me.nudAddress8)
        Me.Controls.Add(Me.nudAddress7)
        Me.Controls.Add(Me.nudAddress6)
        Me.Controls.Add(Me.nudAddress5)
        Me.Controls.Add(Me.nudAddress4)
        Me.Controls.Add(Me.nudAddress3)
        Me.Controls.Add(Me.nudAddress2)
        Me.Controls.Add(Me.nudAddress1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbDALI)
        Me.Controls.Add(Me.rbDSI)
        Me.Name = "ControlPannel_01_03"
        Me.Size = New System.Drawing.Size(978, 410)
        CType(Me.nudAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAddress8, System.ComponentModel.ISupportInitialize).EndInit()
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

End Class
