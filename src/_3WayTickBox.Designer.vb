<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _3WayTickBox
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOn = New System.Windows.Forms.Label
        Me.lblOff = New System.Windows.Forms.Label
        Me.lblNothing = New System.Windows.Forms.Label
        Me.chkOn = New System.Windows.Forms.CheckBox
        Me.chkOff = New System.Windows.Forms.CheckBox
        Me.chkNothing = New System.Windows.Forms.CheckBox
        Me.ComboBox_Time = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblOn
        '
        Me.lblOn.AutoSize = True
        Me.lblOn.Location = New System.Drawing.Point(0, 0)
        Me.lblOn.Name = "lblOn"
        Me.lblOn.Text = "On"
        '
        'lblOff
        '
        Me.lblOff.AutoSize = True
        Me.lblOff.Location = New System.Drawing.Point(21, 0)
        Me.lblOff.Name = "lblOff"
        Me.lblOff.Text = "Off"
        '
        'lblNothing
        '
        Me.lblNothing.AutoSize = True
        Me.lblNothing.Location = New System.Drawing.Point(50, 0)
        Me.lblNothing.Name = "lblNothing"
        Me.lblNothing.Text = "NC"
        '
        'chkOn
        '
        Me.chkOn.Location = New System.Drawing.Point(2, 16)
        Me.chkOn.Name = "chkOn"
        Me.chkOn.Size = New System.Drawing.Size(15, 14)
        Me.chkOn.TabIndex = 0
        '
        'chkOff
        '
        Me.chkOff.Location = New System.Drawing.Point(23, 16)
        Me.chkOff.Name = "chkOff"
        Me.chkOff.Size = New System.Drawing.Size(15, 14)
        Me.chkOff.TabIndex = 1
        '
        'chkNothing
        '
        Me.chkNothing.Location = New System.Drawing.Point(52, 16)
        Me.chkNothing.Name = "chkNothing"
        Me.chkNothing.Size = New System.Drawing.Size(15, 14)
        Me.chkNothing.TabIndex = 2
        '
        'ComboBox_Time
        '
        Me.ComboBox_Time.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Time.Location = New System.Drawing.Point(75, 12)
        Me.ComboBox_Time.Name = "ComboBox_Time"
        Me.ComboBox_Time.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox_Time.TabIndex = 3
        '
        '_3WayTickBox
        '
        Me.Controls.Add(Me.lblOn)
        Me.Controls.Add(Me.lblOff)
        Me.Controls.Add(Me.lblNothing)
        Me.Controls.Add(Me.chkOn)
        Me.Controls.Add(Me.chkOff)
        Me.Controls.Add(Me.chkNothing)
        Me.Controls.Add(Me.ComboBox_Time)
        Me.Name = "_3WayTickBox"
        Me.Size = New System.Drawing.Size(193, 36)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOn As System.Windows.Forms.Label
    Friend WithEvents lblOff As System.Windows.Forms.Label
    Friend WithEvents lblNothing As System.Windows.Forms.Label
    Friend WithEvents chkOn As System.Windows.Forms.CheckBox
    Friend WithEvents chkOff As System.Windows.Forms.CheckBox
    Friend WithEvents chkNothing As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Time As System.Windows.Forms.ComboBox

End Class
