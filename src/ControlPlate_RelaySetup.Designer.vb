<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlPlate_RelaySetup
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
        Me.lbControlPlateName = New System.Windows.Forms.Label
        Me.lbHeader = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbControlPlateName
        '
        Me.lbControlPlateName.AutoSize = True
        Me.lbControlPlateName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbControlPlateName.Location = New System.Drawing.Point(0, 0)
        Me.lbControlPlateName.Name = "lbControlPlateName"
        Me.lbControlPlateName.Text = "Control Plate X"
        '
        'lbHeader
        '
        Me.lbHeader.AutoSize = True
        Me.lbHeader.Location = New System.Drawing.Point(0, 17)
        Me.lbHeader.Name = "lbHeader"
        Me.lbHeader.Text = "Btn  Off On Tg Fo   Relays 1  2  3  4  5  6  7  8"
        '
        'ControlPlate_RelaySetup
        '
        Me.Controls.Add(Me.lbControlPlateName)
        Me.Controls.Add(Me.lbHeader)
        Me.Name = "ControlPlate_RelaySetup"
        Me.Size = New System.Drawing.Size(286, 128)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbControlPlateName As System.Windows.Forms.Label
    Friend WithEvents lbHeader As System.Windows.Forms.Label

End Class
