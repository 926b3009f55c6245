<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPannel_Memory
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
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtMemory = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(10, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "Memory"
        '
        'txtMemory
        '
        Me.txtMemory.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.txtMemory.Location = New System.Drawing.Point(10, 30)
        Me.txtMemory.Multiline = True
        Me.txtMemory.Name = "txtMemory"
        Me.txtMemory.ReadOnly = True
        Me.txtMemory.Size = New System.Drawing.Size(560, 200)
        Me.txtMemory.TabIndex = 0
        '
        'ControlPannel_Memory
        '
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtMemory)
        Me.Name = "ControlPannel_Memory"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtMemory As System.Windows.Forms.TextBox

End Class
