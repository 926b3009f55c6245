' Turns user input on the control into stored output settings and keeps related controls
' consistent. Scroll bars for output 4's scenes convert a position into a two-digit hex level
' string held in class fields, falling back to "00" if the conversion throws. Numeric channel
' selectors show each output's master control only for channel 1. The DSI and DALI radio buttons
' are mirrored so all four outputs share one choice, and a shared checkbox handler enables or
' disables each output's two option group boxes. Two helpers convert between hex levels and
' percentages on a 255-to-100 scale.
Partial Public Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl

    '**********************************************************************************************************************
    '
    ' Output 4 only
    '
    '***********************************************************************************************************************

    Private Sub hsbOP4Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene5.Scroll
        ' The label refresh runs before the level field changes. The position is scaled by 2.55 so
        ' 100 maps to 255, then formatted as two uppercase hex digits. Assigning the Double to an
        ' Integer rounds half to even, so 50 gives 127.5, then 128, then "80", and 10 gives 25.5,
        ' then 26, then "1A".
        Update_Light_Level_Labels()
        Try
            Dim intTempHexVal As Integer
            intTempHexVal = 2.55 * hsbOP4Scene5.Value
            strChan4Scene5Level = intTempHexVal.ToString("X2")
        Catch ex As Exception
            strChan4Scene5Level = "00"
        End Try
    End Sub


    Private Sub hsbOP4Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene4.Scroll
        ' Same conversion as scene 5, stored in strChan4Scene4Level; the other output 4 handlers
        ' differ only in their scroll bar and target field.
        Update_Light_Level_Labels()
        Try
            Dim intTempHexVal As Integer
            intTempHexVal = 2.55 * hsbOP4Scene4.Value
            strChan4Scene4Level = intTempHexVal.ToString("X2")
        Catch ex As Exception
            strChan4Scene4Level = "00"
        End Try
    End Sub


    Private Sub hsbOP4Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intTempHexVal As Integer
            intTempHexVal = 2.55 * hsbOP4Scene3.Value
            strChan4Scene3Level = intTempHexVal.ToString("X2")
        Catch ex As Exception
            strChan4Scene3Level = "00"
        End Try
    End Sub


    Private Sub hsbOP4Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intTempHexVal As Integer
            intTempHexVal = 2.55 * hsbOP4Scene2.Value
            strChan4Scene2Level = intTempHexVal.ToString("X2")
        Catch ex As Exception
            strChan4Scene2Level = "00"
        End Try
    End Sub


    Private Sub hsbOP4Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intTempHexVal As Integer
            intTempHexVal = 2.55 * hsbOP4Scene7.Value
            strChan4Scene7Level = intTempHexVal.ToString("X2")
        Catch ex As Exception
            strChan4Scene7Level = "00"
        End Try
    End Sub

    Private Sub Output1Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output1Channel.ValueChanged
        ' The master control is visible only when the channel is exactly 1; any other value,
        ' including 0, hides it. Outputs 2 to 4 follow the same rule with their own controls.
        If Output1Channel.Value = 1 Then
            Output1Master.Visible = True
        Else
            Output1Master.Visible = False
        End If
    End Sub

    Private Sub Output2Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output2Channel.ValueChanged
        If Output2Channel.Value = 1 Then
            Output2Master.Visible = True
        Else
            Output2Master.Visible = False
        End If
    End Sub

    Private Sub Output3Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output3Channel.ValueChanged
        If Output3Channel.Value = 1 Then
            Output3Master.Visible = True
        Else
            Output3Master.Visible = False
        End If
    End Sub
    Private Sub Output4Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output4Channel.ValueChanged
        If Output4Channel.Value = 1 Then
            Output4Master.Visible = True
        Else
            Output4Master.Visible = False
        End If
    End Sub

    Private Sub rbOP1_DSI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP1_DSI.CheckedChanged
        ' Checking DSI on output 1 checks it on the other three outputs. Each of those assignments
        ' raises that output's handler, which then sets buttons that are already checked. WinForms
        ' raises CheckedChanged only when the value actually changes, so the cascade stops after
        ' one round. Clearing the button does nothing here.
        If rbOP1_DSI.Checked = True Then
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP2_DSI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP2_DSI.CheckedChanged
        If rbOP2_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP3_DSI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP3_DSI.CheckedChanged
        If rbOP3_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP4_DSI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP4_DSI.CheckedChanged
        If rbOP4_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP1_DALI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP1_DALI.CheckedChanged
        ' Works like the DSI handlers: selecting DALI on any output selects it on all four, and
        ' the cascade ends the same way.
        If rbOP1_DALI.Checked = True Then
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True
        End If
    End Sub

    Private Sub rbOP2_DALI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP2_DALI.CheckedChanged
        If rbOP2_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True
        End If
    End Sub

    Private Sub rbOP3_DALI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP3_DALI.CheckedChanged
        If rbOP3_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP4_DALI.Checked = True
        End If
    End Sub

    Private Sub rbOP4_DALI_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP4_DALI.CheckedChanged
        If rbOP4_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
        End If
    End Sub

    '***********************************************************************************************************
    '  General Funtions
    '  - use functions provided for miscellaous funtion requirements
    '***************************************************************************************************************

    Private Function ConvertHexToPercent(ByVal strHex As String) As Integer
        ' Parses the string as base 16 into a 16-bit integer; text that is not valid hex throws,
        ' and nothing here catches it.
        Dim intDecValue As Integer
        intDecValue = Convert.ToInt16(strHex, 16)

        intDecValue = Convert.ToInt16(strHex, 16)
        ' A is 100/255, so the result is the level as a percent of full scale: "FF" gives 255 × A
        ' = 100, and "80" gives 128 × A ≈ 50.2, rounded to 50.
        Dim A = 0.39215686274509803921568627450980
        Dim intPercent As Integer = (A * intDecValue)
        Return intPercent
    End Function

    Private Function ConvertPercentToDec(ByVal intPercent As Integer) As Integer
        ' The inverse of ConvertHexToPercent, rounding half to even: 50 gives 127.5, then 128,
        ' which ConvertHexToPercent turns back into 50.
        Dim intDecValue As Integer = 2.55 * intPercent
        Return intDecValue
    End Function

    Private Sub OP1_OutputSettings_Relay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' One handler serves all four disable checkboxes, so the output it acts on must be worked out
    ''' from the sender.
    ''' </summary>
    Private Sub chk_DisableOuput_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_DisableOuput_1.CheckedChanged, chk_DisableOuput_4.CheckedChanged, chk_DisableOuput_3.CheckedChanged, chk_DisableOuput_2.CheckedChanged
        Dim cb As CheckBox = CType(sender, CheckBox)

        Dim strTemp As String
        Dim shortOutputNo As Int16
        strTemp = cb.Name
        ' The output number comes from the last character of the checkbox's name, so these
        ' checkboxes must keep names ending in 1 to 4. The one-character string converts
        ' implicitly to Int16, and a non-digit would throw.
        shortOutputNo = strTemp.Substring(strTemp.Length - 1)
        ' A checked box disables both of that output's option group boxes, and unchecking
        ' re-enables them; a number outside 1 to 4 changes nothing.
        If cb.Checked = True Then
            If shortOutputNo = 1 Then
                gbOutput1QS200.Enabled = False
                gbOutput1Merlin.Enabled = False
            ElseIf shortOutputNo = 2 Then
                gbOutput2QS200.Enabled = False
                gbOutput2Merlin.Enabled = False
            ElseIf shortOutputNo = 3 Then
                gbOutput3QS200.Enabled = False
                gbOutput3Merlin.Enabled = False
            ElseIf shortOutputNo = 4 Then
                gbOutput4QS200.Enabled = False
                gbOutput4Merlin.Enabled = False
            End If
        Else
            If shortOutputNo = 1 Then
                gbOutput1QS200.Enabled = True
                gbOutput1Merlin.Enabled = True
            ElseIf shortOutputNo = 2 Then
                gbOutput2QS200.Enabled = True
                gbOutput2Merlin.Enabled = True
            ElseIf shortOutputNo = 3 Then
                gbOutput3QS200.Enabled = True
                gbOutput3Merlin.Enabled = True
            ElseIf shortOutputNo = 4 Then
                gbOutput4QS200.Enabled = True
                gbOutput4Merlin.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bound to the EnabledChanged events of four relay controls; with an empty body, those changes
    ''' trigger nothing here.
    ''' </summary>
    Private Sub rbOP11To10_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP11To10.EnabledChanged, OP1RelaySwitchingPoints.EnabledChanged, rbOP1Relay.EnabledChanged, OP1_OutputSettings_Relay.EnabledChanged
    End Sub

    Private Sub ControlPannel_01_01g_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

End Class
