' Designer-generated half of a user control that declares a checkbox, a label and eight
' NumericUpDown fields, builds them through InitializeComponent in the constructor, and frees its
' component container when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_02_07c
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The component container is released only on an explicit Dispose, not from the
            ' finalizer, and only if one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base control is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkSelectCurtain_DMX_A As System.Windows.Forms.CheckBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields.
    ''' </summary>
    Friend WithEvents Relay_DMX_Address_2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay_DMX_Address_1 As System.Windows.Forms.NumericUpDown

End Class
