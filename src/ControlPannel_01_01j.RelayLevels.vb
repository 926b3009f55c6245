' Keeps four outputs' relay on/off thresholds and thirty-two scene light levels in step with their
' scroll bars and labels. Each vertical relay bar is read upside down: a stored level is 100 minus
' the bar's Value. The on and off handlers of an output clamp each other so the off level never
' rises above the on level. The two radio buttons per output either lock both bars at 1 and
' disable the switching-point group, or restore the bars from the stored levels and re-enable the
' group. Every horizontal scene bar refreshes all scene labels, then stores its position scaled to
' 0..255 as a two-digit hex string in a matching strChan field.
Partial Public Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Records output 1's on level from its bar and pulls the off bar along when the new on level
    ''' falls below the current off level.
    ''' </summary>
    Private Sub vsbOP1RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOnLevel.Scroll
        ' Vertical bars grow downward, so the level is inverted: a bar Value of 30 gives an on
        ' level of 70.
        intHexRelay1On = 100 - vsbOP1RelayOnLevel.Value
        lblOP1RelayOnLevel.Text = intHexRelay1On

        ' Because of the inversion, a smaller off-bar Value means a higher off level. Example: on
        ' bar 30 (level 70) and off bar 20 (level 80) takes this branch, and the off bar moves to
        ' 30, level 70.
        If vsbOP1RelayOffLevel.Value < vsbOP1RelayOnLevel.Value Then
            ' Assigning Value in code does not raise the Scroll event, so the off handler will not
            ' run. The off field and label have to be copied here by hand, or they would keep the
            ' old level.
            vsbOP1RelayOffLevel.Value = vsbOP1RelayOnLevel.Value
            intHexRelay1Off = intHexRelay1On
            lblOP1RelayOffLevel.Text = intHexRelay1On
        End If

    End Sub

    ''' <summary>
    ''' Same on-level logic as output 1, applied to output 2's bars, field and labels.
    ''' </summary>
    Private Sub vsbOP2RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOnLevel.Scroll
        intHexRelay2On = 100 - vsbOP2RelayOnLevel.Value
        lblOP2RelayOnLevel.Text = intHexRelay2On

        If vsbOP2RelayOffLevel.Value < vsbOP2RelayOnLevel.Value Then
            vsbOP2RelayOffLevel.Value = vsbOP2RelayOnLevel.Value
            intHexRelay2Off = intHexRelay2On
            lblOP2RelayOffLevel.Text = intHexRelay2On
        End If

    End Sub

    ''' <summary>
    ''' Same on-level logic as output 1, applied to output 3.
    ''' </summary>
    Private Sub vsbOP3RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOnLevel.Scroll
        intHexRelay3On = 100 - vsbOP3RelayOnLevel.Value
        lblOP3RelayOnLevel.Text = intHexRelay3On

        If vsbOP3RelayOffLevel.Value < vsbOP3RelayOnLevel.Value Then
            vsbOP3RelayOffLevel.Value = vsbOP3RelayOnLevel.Value
            intHexRelay3Off = intHexRelay3On
            lblOP3RelayOffLevel.Text = intHexRelay3On
        End If

    End Sub

    ''' <summary>
    ''' Same on-level logic as output 1, applied to output 4.
    ''' </summary>
    Private Sub vsbOP4RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOnLevel.Scroll
        intHexRelay4On = 100 - vsbOP4RelayOnLevel.Value
        lblOP4RelayOnLevel.Text = intHexRelay4On

        If vsbOP4RelayOffLevel.Value < vsbOP4RelayOnLevel.Value Then
            vsbOP4RelayOffLevel.Value = vsbOP4RelayOnLevel.Value
            intHexRelay4Off = intHexRelay4On
            lblOP4RelayOffLevel.Text = intHexRelay4On
        End If

    End Sub

    ''' <summary>
    ''' Records output 1's off level and pushes the on bar up when the new off level would exceed
    ''' the on level. This mirrors the on handler, so the off level stays at or below the on level
    ''' whichever bar is moved.
    ''' </summary>
    Private Sub vsbOP1RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOffLevel.Scroll
        intHexRelay1Off = 100 - vsbOP1RelayOffLevel.Value
        lblOP1RelayOffLevel.Text = intHexRelay1Off

        ' A larger on-bar Value means a lower on level. Example: off bar 20 (level 80) and on bar
        ' 30 (level 70) takes this branch, and the on bar moves to 20, so both levels become 80.
        If vsbOP1RelayOnLevel.Value > vsbOP1RelayOffLevel.Value Then
            ' As in the on handler, this assignment raises no Scroll event, so the on field and
            ' label are updated directly.
            vsbOP1RelayOnLevel.Value = vsbOP1RelayOffLevel.Value
            intHexRelay1On = intHexRelay1Off
            lblOP1RelayOnLevel.Text = intHexRelay1Off
        End If

    End Sub

    ''' <summary>
    ''' Same off-level logic as output 1, applied to output 2.
    ''' </summary>
    Private Sub vsbOP2RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOffLevel.Scroll
        intHexRelay2Off = 100 - vsbOP2RelayOffLevel.Value
        lblOP2RelayOffLevel.Text = intHexRelay2Off

        If vsbOP2RelayOnLevel.Value > vsbOP2RelayOffLevel.Value Then
            vsbOP2RelayOnLevel.Value = vsbOP2RelayOffLevel.Value
            intHexRelay2On = intHexRelay2Off
            lblOP2RelayOnLevel.Text = intHexRelay2Off
        End If

    End Sub

    ''' <summary>
    ''' Same off-level logic as output 1, applied to output 3.
    ''' </summary>
    Private Sub vsbOP3RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOffLevel.Scroll
        intHexRelay3Off = 100 - vsbOP3RelayOffLevel.Value
        lblOP3RelayOffLevel.Text = intHexRelay3Off

        If vsbOP3RelayOnLevel.Value > vsbOP3RelayOffLevel.Value Then
            vsbOP3RelayOnLevel.Value = vsbOP3RelayOffLevel.Value
            intHexRelay3On = intHexRelay3Off
            lblOP3RelayOnLevel.Text = intHexRelay3Off
        End If

    End Sub

    ''' <summary>
    ''' Same off-level logic as output 1, applied to output 4.
    ''' </summary>
    Private Sub vsbOP4RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOffLevel.Scroll
        intHexRelay4Off = 100 - vsbOP4RelayOffLevel.Value
        lblOP4RelayOffLevel.Text = intHexRelay4Off

        If vsbOP4RelayOnLevel.Value > vsbOP4RelayOffLevel.Value Then
            vsbOP4RelayOnLevel.Value = vsbOP4RelayOffLevel.Value
            intHexRelay4On = intHexRelay4Off
            lblOP4RelayOnLevel.Text = intHexRelay4Off
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both checking and unchecking, so the If acts only when this button
    ''' becomes checked.
    ''' </summary>
    Private Sub rbOP11To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP11To10.CheckedChanged
        If rbOP11To10.Checked = True Then
            ' Disabling the group stops the user from moving the switching-point bars while this
            ' mode is selected.
            OP1RelaySwitchingPoints.Enabled = False
            ' Only the bars and labels are reset. intHexRelay1On and intHexRelay1Off keep their
            ' values, so rbOP1Relay_CheckedChanged can put the previous thresholds back later.
            vsbOP1RelayOffLevel.Value = 1
            vsbOP1RelayOnLevel.Value = 1
            lblOP1RelayOnLevel.Text = 1
            lblOP1RelayOffLevel.Text = 1
        End If


    End Sub

    ''' <summary>
    ''' Output 2 version of the lock-to-1 handler. The stored levels are likewise left unchanged.
    ''' </summary>
    Private Sub rbOP21To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP21To10.CheckedChanged
        If rbOP21To10.Checked = True Then
            OP2RelaySwitchingPoints.Enabled = False
            vsbOP2RelayOffLevel.Value = 1
            vsbOP2RelayOnLevel.Value = 1
            lblOP2RelayOnLevel.Text = 1
            lblOP2RelayOffLevel.Text = 1
        End If
    End Sub

    ''' <summary>
    ''' Output 3 version of the lock-to-1 handler.
    ''' </summary>
    Private Sub rbOP31To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP31To10.CheckedChanged
        If rbOP31To10.Checked = True Then
            OP3RelaySwitchingPoints.Enabled = False
            vsbOP3RelayOffLevel.Value = 1
            vsbOP3RelayOnLevel.Value = 1
            lblOP3RelayOnLevel.Text = 1
            lblOP3RelayOffLevel.Text = 1
        End If

    End Sub

    ''' <summary>
    ''' Output 4 version of the lock-to-1 handler.
    ''' </summary>
    Private Sub rbOP41To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP41To10.CheckedChanged
        If rbOP41To10.Checked = True Then
            OP4RelaySwitchingPoints.Enabled = False
            vsbOP4RelayOffLevel.Value = 1
            vsbOP4RelayOnLevel.Value = 1
            lblOP4RelayOnLevel.Text = 1
            lblOP4RelayOffLevel.Text = 1
        End If

    End Sub

    ''' <summary>
    ''' Re-enables output 1's switching points and turns the stored levels back into bar positions,
    ''' reversing the inversion used by the scroll handlers. A stored level of 70 becomes a bar
    ''' Value of 30.
    ''' </summary>
    Private Sub rbOP1Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP1Relay.CheckedChanged
        If rbOP1Relay.Checked = True Then
            ' If 100 minus a stored level falls outside a bar's Minimum..Maximum, the Value
            ' assignment throws ArgumentOutOfRangeException. The empty Catch absorbs it, and every
            ' statement after the failing one is skipped.
            Try
                OP1RelaySwitchingPoints.Enabled = True
                vsbOP1RelayOnLevel.Value = 100 - intHexRelay1On
                vsbOP1RelayOffLevel.Value = 100 - intHexRelay1Off
                lblOP1RelayOnLevel.Text = intHexRelay1On
                lblOP1RelayOffLevel.Text = intHexRelay1Off
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Output 2 version of the restore handler, with the same exception behaviour.
    ''' </summary>
    Private Sub rbOP2Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP2Relay.CheckedChanged
        If rbOP2Relay.Checked = True Then
            Try
                OP2RelaySwitchingPoints.Enabled = True
                vsbOP2RelayOnLevel.Value = 100 - intHexRelay2On
                vsbOP2RelayOffLevel.Value = 100 - intHexRelay2Off
                lblOP2RelayOnLevel.Text = intHexRelay2On
                lblOP2RelayOffLevel.Text = intHexRelay2Off
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Output 3 version of the restore handler.
    ''' </summary>
    Private Sub rbOP3Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP3Relay.CheckedChanged
        If rbOP3Relay.Checked = True Then
            Try
                OP3RelaySwitchingPoints.Enabled = True
                vsbOP3RelayOnLevel.Value = 100 - intHexRelay3On
                vsbOP3RelayOffLevel.Value = 100 - intHexRelay3Off
                lblOP3RelayOnLevel.Text = intHexRelay3On
                lblOP3RelayOffLevel.Text = intHexRelay3Off
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Output 4 version of the restore handler.
    ''' </summary>
    Private Sub rbOP4Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP4Relay.CheckedChanged
        If rbOP4Relay.Checked = True Then
            Try
                OP4RelaySwitchingPoints.Enabled = True
                vsbOP4RelayOnLevel.Value = 100 - intHexRelay4On
                vsbOP4RelayOffLevel.Value = 100 - intHexRelay4Off
                lblOP4RelayOnLevel.Text = intHexRelay4On
                lblOP4RelayOffLevel.Text = intHexRelay4Off
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the raw Value of every scene bar, for all four outputs and eight scenes, into its
    ''' label. Every scene scroll handler calls it, so each scroll refreshes all thirty-two labels,
    ''' not just the one that moved.
    ''' </summary>
    Private Sub Update_Light_Level_Labels()
        lblOP1Scene1.Text = hsbOP1Scene1.Value
        lblOP1Scene2.Text = hsbOP1Scene2.Value
        lblOP1Scene3.Text = hsbOP1Scene3.Value
        lblOP1Scene4.Text = hsbOP1Scene4.Value
        lblOP1Scene5.Text = hsbOP1Scene5.Value
        lblOP1Scene6.Text = hsbOP1Scene6.Value
        lblOP1Scene7.Text = hsbOP1Scene7.Value
        lblOP1Scene8.Text = hsbOP1Scene8.Value

        lblOP2Scene1.Text = hsbOP2Scene1.Value
        lblOP2Scene2.Text = hsbOP2Scene2.Value
        lblOP2Scene3.Text = hsbOP2Scene3.Value
        lblOP2Scene4.Text = hsbOP2Scene4.Value
        lblOP2Scene5.Text = hsbOP2Scene5.Value
        lblOP2Scene6.Text = hsbOP2Scene6.Value
        lblOP2Scene7.Text = hsbOP2Scene7.Value
        lblOP2Scene8.Text = hsbOP2Scene8.Value

        lblOP3Scene1.Text = hsbOP3Scene1.Value
        lblOP3Scene2.Text = hsbOP3Scene2.Value
        lblOP3Scene3.Text = hsbOP3Scene3.Value
        lblOP3Scene4.Text = hsbOP3Scene4.Value
        lblOP3Scene5.Text = hsbOP3Scene5.Value
        lblOP3Scene6.Text = hsbOP3Scene6.Value
        lblOP3Scene7.Text = hsbOP3Scene7.Value
        lblOP3Scene8.Text = hsbOP3Scene8.Value

        lblOP4Scene1.Text = hsbOP4Scene1.Value
        lblOP4Scene2.Text = hsbOP4Scene2.Value
        lblOP4Scene3.Text = hsbOP4Scene3.Value
        lblOP4Scene4.Text = hsbOP4Scene4.Value
        lblOP4Scene5.Text = hsbOP4Scene5.Value
        lblOP4Scene6.Text = hsbOP4Scene6.Value
        lblOP4Scene7.Text = hsbOP4Scene7.Value
        lblOP4Scene8.Text = hsbOP4Scene8.Value
    End Sub

    ''' <summary>
    ''' Each scene handler follows the same two steps: refresh the labels, then store its bar scaled
    ''' to a hex byte string in its own strChan field.
    ''' </summary>
    Private Sub hsbOP1Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene8.Scroll
        ' The labels are refreshed before the Try, so they update even when the conversion below
        ' fails. Labels show the unscaled bar Value, not the hex level.
        Update_Light_Level_Labels()
        Try
            ' Assigning the Double result to an Integer rounds it with banker's rounding. A bar
            ' Value of 40 gives 2.55 × 40 ≈ 102, stored as 102. A Value of 1 gives 2.55, stored as
            ' 3.
            Dim intChan1Scene8Level As Integer = 2.55 * hsbOP1Scene8.Value
            ' "X2" formats as uppercase hexadecimal with at least two digits: 102 becomes "66", 3
            ' becomes "03", and 0 becomes "00".
            strChan1Scene8Level = intChan1Scene8Level.ToString("X2")
        Catch ex As Exception
            ' Any exception from the scaling or formatting resets the stored level to "00" instead
            ' of leaving the previous string in place.
            strChan1Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same scaling as scene 8, writing strChan1Scene7Level.
    ''' </summary>
    Private Sub hsbOP1Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene7Level As Integer = 2.55 * hsbOP1Scene7.Value
            strChan1Scene7Level = intChan1Scene7Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene7Level = "00"
        End Try
    End Sub

    Private Sub hsbOP1Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene6Level As Integer = 2.55 * hsbOP1Scene6.Value
            strChan1Scene6Level = intChan1Scene6Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene6Level = "00"
        End Try
    End Sub

    Private Sub hsbOP1Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene5Level As Integer = 2.55 * hsbOP1Scene5.Value
            strChan1Scene5Level = intChan1Scene5Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene5Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Scene 4 of output 1, same path. A bar Value of 100 scales to 255 and is stored as "FF".
    ''' </summary>
    Private Sub hsbOP1Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene4Level As Integer = 2.55 * hsbOP1Scene4.Value
            strChan1Scene4Level = intChan1Scene4Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene4Level = "00"
        End Try
    End Sub

    Private Sub hsbOP1Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene3Level As Integer = 2.55 * hsbOP1Scene3.Value
            strChan1Scene3Level = intChan1Scene3Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene3Level = "00"
        End Try
    End Sub

    Private Sub hsbOP1Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene2Level As Integer = 2.55 * hsbOP1Scene2.Value
            strChan1Scene2Level = intChan1Scene2Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Scene 1 of output 1. Only this bar's field changes, although all labels are refreshed.
    ''' </summary>
    Private Sub hsbOP1Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan1Scene1Level As Integer = 2.55 * hsbOP1Scene1.Value
            strChan1Scene1Level = intChan1Scene1Level.ToString("X2")
        Catch ex As Exception
            strChan1Scene1Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 handlers repeat the output 1 pattern with bars hsbOP2SceneN and fields
    ''' strChan2SceneNLevel.
    ''' </summary>
    Private Sub hsbOP2Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene8Level As Integer = 2.55 * hsbOP2Scene8.Value
            strChan2Scene8Level = intChan2Scene8Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene8Level = "00"
        End Try
    End Sub

    Private Sub hsbOP2Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene7Level As Integer = 2.55 * hsbOP2Scene7.Value
            strChan2Scene7Level = intChan2Scene7Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene7Level = "00"
        End Try
    End Sub

    Private Sub hsbOP2Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene6Level As Integer = 2.55 * hsbOP2Scene6.Value
            strChan2Scene6Level = intChan2Scene6Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene6Level = "00"
        End Try
    End Sub

    Private Sub hsbOP2Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene5Level As Integer = 2.55 * hsbOP2Scene5.Value
            strChan2Scene5Level = intChan2Scene5Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene5Level = "00"
        End Try
    End Sub

    Private Sub hsbOP2Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene4Level As Integer = 2.55 * hsbOP2Scene4.Value
            strChan2Scene4Level = intChan2Scene4Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene4Level = "00"
        End Try
    End Sub

    Private Sub hsbOP2Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene3Level As Integer = 2.55 * hsbOP2Scene3.Value
            strChan2Scene3Level = intChan2Scene3Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene3Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Each handler is wired by its Handles clause, not by its position in the file, so the order
    ''' of handlers here has no effect.
    ''' </summary>
    Private Sub hsbOP2Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene1Level As Integer = 2.55 * hsbOP2Scene1.Value
            strChan2Scene1Level = intChan2Scene1Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene1Level = "00"
        End Try
    End Sub

    Private Sub hsbOP2Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan2Scene2Level As Integer = 2.55 * hsbOP2Scene2.Value
            strChan2Scene2Level = intChan2Scene2Level.ToString("X2")
        Catch ex As Exception
            strChan2Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 handlers repeat the same pattern with hsbOP3SceneN and strChan3SceneNLevel.
    ''' </summary>
    Private Sub hsbOP3Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene1Level As Integer = 2.55 * hsbOP3Scene1.Value
            strChan3Scene1Level = intChan3Scene1Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene1Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene7Level As Integer = 2.55 * hsbOP3Scene7.Value
            strChan3Scene7Level = intChan3Scene7Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene7Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene6Level As Integer = 2.55 * hsbOP3Scene6.Value
            strChan3Scene6Level = intChan3Scene6Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene6Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene5Level As Integer = 2.55 * hsbOP3Scene5.Value
            strChan3Scene5Level = intChan3Scene5Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene5Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            ' Example for any scene: a bar Value of 10 gives 2.55 × 10 ≈ 25.5. Depending on how
            ' the floating-point product lands, it becomes 25 or 26, so the string is "19" or
            ' "1A".
            Dim intChan3Scene4Level As Integer = 2.55 * hsbOP3Scene4.Value
            strChan3Scene4Level = intChan3Scene4Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene4Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene3Level As Integer = 2.55 * hsbOP3Scene3.Value
            strChan3Scene3Level = intChan3Scene3Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene3Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene2Level As Integer = 2.55 * hsbOP3Scene2.Value
            strChan3Scene2Level = intChan3Scene2Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene2Level = "00"
        End Try
    End Sub

    Private Sub hsbOP3Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan3Scene8Level As Integer = 2.55 * hsbOP3Scene8.Value
            strChan3Scene8Level = intChan3Scene8Level.ToString("X2")
        Catch ex As Exception
            strChan3Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 4 handlers repeat the same pattern with hsbOP4SceneN and strChan4SceneNLevel.
    ''' </summary>
    Private Sub hsbOP4Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan4Scene8Level As Integer = 2.55 * hsbOP4Scene8.Value
            strChan4Scene8Level = intChan4Scene8Level.ToString("X2")
        Catch ex As Exception
            strChan4Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Scene 1 of output 4. It refreshes all labels, then writes only strChan4Scene1Level.
    ''' </summary>
    Private Sub hsbOP4Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan4Scene1Level As Integer = 2.55 * hsbOP4Scene1.Value
            strChan4Scene1Level = intChan4Scene1Level.ToString("X2")
        Catch ex As Exception
            strChan4Scene1Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Scene 6 of output 4, following the same refresh, scale and hex-format steps, with "00" as
    ''' the fallback.
    ''' </summary>
    Private Sub hsbOP4Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intChan4Scene6Level As Integer = 2.55 * hsbOP4Scene6.Value
            strChan4Scene6Level = intChan4Scene6Level.ToString("X2")
        Catch ex As Exception
            strChan4Scene6Level = "00"
        End Try
    End Sub
End Class
