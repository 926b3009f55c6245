' Designer-generated user control that builds its controls in the constructor and, on Dispose,
' frees its component container before base cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_03_01
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Nine switch-type strings; nothing here assigns them, so each stays Nothing until assigned.
    ''' </summary>
    Dim SwitchType1 As String
    Dim SwitchType2 As String
    Dim SwitchType3 As String
    Dim SwitchType4 As String
    Dim SwitchType5 As String
    Dim SwitchType6 As String
    Dim SwitchType7 As String
    Dim SwitchType8 As String
    Dim SwitchTypeVirtual As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from a finalizer or when no container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so base cleanup still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
