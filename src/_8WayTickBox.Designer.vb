<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _8WayTickBox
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
        Me.SuspendLayout()
        '
        '_8WayTickBox
        '
        Me.Name = "_8WayTickBox"
        Me.Size = New System.Drawing.Size(177, 19)
        Me.ResumeLayout(False)

    End Sub

End Class
