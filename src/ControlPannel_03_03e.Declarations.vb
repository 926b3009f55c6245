' Holds a user control's state as boolean switch and logic matrices with per-row type codes, and a
' current plate number starting at 1.
Partial Public Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Upper bounds are inclusive, giving 33 rows by 17 columns.
    ''' </summary>
    Dim SwitchMatrix(32, 16) As Boolean
    Dim SwitchType(32) As Short

    Dim LogicMatrix(4, 16) As Boolean    '以下为定义的逻辑矩阵，可用于板件逻辑输出
    Dim LogicCompare(4, 16) As Boolean
    Dim LogicAND(4) As Boolean

    Dim VirtualSwitchMatrix(4, 16) As Boolean  '定义虚拟开入继电器
    Dim VirtalSwitchType(4) As Short

    Dim CurrentPlateNumber As Short = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so the base control is disposed even if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
