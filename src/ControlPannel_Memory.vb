''' <summary>
''' Shows MisaNor.UnitMemory 0 to 127 as hex, 16 bytes a row after the row's address.
''' </summary>
Public Class ControlPannel_Memory

    Public Sub ShowMemory()
        Dim sb As New System.Text.StringBuilder
        For row = 0 To 7
            sb.Append((row * 16).ToString("X2") & ":")
            For i = 0 To 15
                sb.Append(" " & MisaNor.UnitMemory((row * 16) + i))
            Next
            sb.AppendLine()
        Next
        txtMemory.Text = sb.ToString
    End Sub

    ' The panel is added to the form after the others, so it is brought in front of them.
    Private Sub ControlPannel_Memory_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            BringToFront()
            ShowMemory()
        End If
    End Sub

End Class
