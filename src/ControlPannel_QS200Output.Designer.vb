<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPannel_QS200Output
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
        Me.components = New System.ComponentModel.Container
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtBus = New System.Windows.Forms.TextBox
        Me.tmrRead = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(10, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "QS200 Output Bus"
        '
        'txtBus
        '
        Me.txtBus.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.txtBus.Location = New System.Drawing.Point(10, 30)
        Me.txtBus.Multiline = True
        Me.txtBus.Name = "txtBus"
        Me.txtBus.ReadOnly = True
        Me.txtBus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBus.Size = New System.Drawing.Size(960, 370)
        Me.txtBus.TabIndex = 0
        '
        'tmrRead
        '
        Me.tmrRead.Interval = 100
        '
        'ControlPannel_QS200Output
        '
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtBus)
        Me.Name = "ControlPannel_QS200Output"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtBus As System.Windows.Forms.TextBox
    Friend WithEvents tmrRead As System.Windows.Forms.Timer

End Class
