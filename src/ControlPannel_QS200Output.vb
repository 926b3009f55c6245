''' <summary>
''' Shows, as hex, what arrives on MisaNor.ComPort while the panel is shown.
''' </summary>
Public Class ControlPannel_QS200Output

    ' Reading stops when the panel is hidden, so it takes no reply that another job waits for.
    Private Sub ControlPannel_QS200Output_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        tmrRead.Enabled = Visible
    End Sub

    ' Only bytes already waiting are read, so the timer never blocks.
    Private Sub tmrRead_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRead.Tick
        If Not MisaNor.ComPort.IsOpen OrElse MisaNor.ComPort.BytesToRead = 0 Then Exit Sub
        Dim buffer(MisaNor.ComPort.BytesToRead - 1) As Byte
        Dim n As Integer = MisaNor.ComPort.Read(buffer, 0, buffer.Length)
        For i = 0 To n - 1
            txtBus.AppendText(buffer(i).ToString("X2") & " ")
        Next
    End Sub

End Class
