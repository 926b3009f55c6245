' Event handlers for a user control that sets up four lighting outputs. Scene sliders are turned
' into two-digit hex level strings, and the DSI and DALI radio buttons are kept in step across all
' four outputs. Each output's minimum and maximum dimming levels are edited on inverted vertical
' scroll bars. The min/max scroll handler, the preset radio buttons and
' UpdateDimmingRangeCheckBoxes feed one another: a preset writes scroll values, the scroll handler
' keeps a 50-level gap and rewrites the labels, and the labels then re-check the matching preset.
' Re-entry is held back by the bolNoUpdate flag on the MisaNor form and by WinForms raising change
' events only when a value really changes.
Partial Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Refreshes the level labels first, then treats the slider value as a percent and scales it to
    ''' 0-255. 255 / 100 is floating division (2.55), and the assignment to Integer rounds to the
    ''' nearest whole number, so 100 gives 255 and "FF", and 20 gives 51 and "33". "X2" pads to at
    ''' least two uppercase hex digits. If any exception occurs, the stored level falls back to
    ''' "00".
    ''' </summary>
    Private Sub hsbOP4Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene5.Scroll
        Update_Light_Level_Labels()

        Try
            Dim intDecimal As Integer = 255 / 100 * hsbOP4Scene5.Value
            strChan4Scene5Level = intDecimal.ToString("X2")
        Catch ex As Exception
            strChan4Scene5Level = "00"
        End Try

    End Sub

    ''' <summary>
    ''' Same conversion as the scene 5 handler; only the slider and the target string differ. The
    ''' handlers for scenes 3, 2 and 7 below repeat it unchanged.
    ''' </summary>
    Private Sub hsbOP4Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intDecimal As Integer = 255 / 100 * hsbOP4Scene4.Value
            strChan4Scene4Level = intDecimal.ToString("X2")
        Catch ex As Exception
            strChan4Scene4Level = "00"
        End Try
    End Sub

    Private Sub hsbOP4Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intDecimal As Integer = 255 / 100 * hsbOP4Scene3.Value
            strChan4Scene3Level = intDecimal.ToString("X2")
        Catch ex As Exception
            strChan4Scene3Level = "00"
        End Try
    End Sub

    Private Sub hsbOP4Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intDecimal As Integer = 255 / 100 * hsbOP4Scene2.Value
            strChan4Scene2Level = intDecimal.ToString("X2")
        Catch ex As Exception
            strChan4Scene2Level = "00"
        End Try
    End Sub

    Private Sub hsbOP4Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intDecimal As Integer = 255 / 100 * hsbOP4Scene7.Value
            strChan4Scene7Level = intDecimal.ToString("X2")
        Catch ex As Exception
            strChan4Scene7Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' The master control for an output is shown only while its channel value is exactly 1; any
    ''' other value hides it. Outputs 2 to 4 below follow the same rule.
    ''' </summary>
    Private Sub Output1Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output1Channel.ValueChanged
        If Output1Channel.Value = 1 Then
            Output1Master.Visible = True
        Else
            Output1Master.Visible = False
        End If
    End Sub

    Private Sub Output2Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output2Channel.ValueChanged
        If Output2Channel.Value = 1 Then
            Output2Master.Visible = True
        Else
            Output2Master.Visible = False
        End If
    End Sub

    Private Sub Output3Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output3Channel.ValueChanged
        If Output3Channel.Value = 1 Then
            Output3Master.Visible = True
        Else
            Output3Master.Visible = False
        End If
    End Sub

    Private Sub Output4Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output4Channel.ValueChanged
        If Output4Channel.Value = 1 Then
            Output4Master.Visible = True
        Else
            Output4Master.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checking DSI on any output checks it on all four. Each assignment raises that button's own
    ''' CheckedChanged, which tries to set the rest again. The cascade stops because setting Checked
    ''' to its current value raises no further event. Unchecking does nothing here.
    ''' </summary>
    Private Sub rbOP1_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1_DSI.CheckedChanged
        If rbOP1_DSI.Checked = True Then
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP2_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2_DSI.CheckedChanged
        If rbOP2_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP3_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3_DSI.CheckedChanged
        If rbOP3_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP4_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4_DSI.CheckedChanged
        If rbOP4_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps DALI in step across all four outputs in the same way as the DSI handlers. In addition,
    ''' this output's dimming-range panel is shown only while its DALI button is checked and is
    ''' hidden as soon as the button becomes unchecked. The other three DALI handlers mirror this
    ''' for their own panels.
    ''' </summary>
    Private Sub rbOP1_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1_DALI.CheckedChanged
        If rbOP1_DALI.Checked = True Then
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True

            pan_DimRange_1.Visible = True
        Else
            pan_DimRange_1.Visible = False
        End If
    End Sub

    Private Sub rbOP2_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2_DALI.CheckedChanged
        If rbOP2_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True

            pan_DimRange_2.Visible = True
        Else
            pan_DimRange_2.Visible = False
        End If
    End Sub

    Private Sub rbOP3_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3_DALI.CheckedChanged
        If rbOP3_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP4_DALI.Checked = True

            pan_DimRange_3.Visible = True
        Else
            pan_DimRange_3.Visible = False
        End If
    End Sub

    Private Sub rbOP4_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4_DALI.CheckedChanged
        If rbOP4_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True

            pan_DimRange_4.Visible = True
        Else
            pan_DimRange_4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Parses the text as a 16-bit hex number and scales 0-255 to a percent. 100 / 255 is Double,
    ''' and the assignment rounds the result. For example, "FF" gives 255 and 100, and "80" gives
    ''' 128, then 50.196, then 50. Text that is not valid hex, or is too large for Int16, makes
    ''' Convert throw to the caller.
    ''' </summary>
    Private Function ConvertHexToPercent(ByVal strHex As String) As Integer
        Dim iNumber As Integer = Convert.ToInt16(strHex, 16)
        iNumber = Convert.ToInt16(strHex, 16)
        Dim intPercent As Integer = 100 / 255 * iNumber
        Return intPercent
    End Function

    ''' <summary>
    ''' Inverse of ConvertHexToPercent: percent times 2.55, rounded on assignment. For example, 100
    ''' gives 255 and 40 gives 102.
    ''' </summary>
    Private Function ConvertPercentToDec(ByVal intPercent As Integer) As Integer
        Dim intDec As Integer = 255 / 100 * intPercent
        Return intDec
    End Function

    Private Sub OP1_OutputSettings_Relay_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ' Disabling programming of a particular output
    Private Sub chk_DisableOuput_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_DisableOuput_1.CheckedChanged, chk_DisableOuput_2.CheckedChanged, chk_DisableOuput_3.CheckedChanged, chk_DisableOuput_4.CheckedChanged
        ' One handler serves all four disable checkboxes, so the output number is taken from the
        ' sender's name rather than fixed per handler.
        Dim intOutputNumber As Int16
        Dim myControl As CheckBox = sender
        Dim strControlName As String = myControl.Name
        ' The last character of the name is converted implicitly to a number, so
        ' "chk_DisableOuput_3" gives 3.
        intOutputNumber = strControlName.Substring(strControlName.Length - 1)

        ' Checking the box disables both the QS200 and Merlin group boxes of that output, and
        ' unchecking re-enables them. A number outside 1-4 changes nothing.
        If myControl.Checked = True Then
            If intOutputNumber = 1 Then
                gbOutput1QS200.Enabled = False
                gbOutput1Merlin.Enabled = False
            ElseIf intOutputNumber = 2 Then
                gbOutput2QS200.Enabled = False
                gbOutput2Merlin.Enabled = False
            ElseIf intOutputNumber = 3 Then
                gbOutput3QS200.Enabled = False
                gbOutput3Merlin.Enabled = False
            ElseIf intOutputNumber = 4 Then
                gbOutput4QS200.Enabled = False
                gbOutput4Merlin.Enabled = False
            End If
        Else
            If intOutputNumber = 1 Then
                gbOutput1QS200.Enabled = True
                gbOutput1Merlin.Enabled = True
            ElseIf intOutputNumber = 2 Then
                gbOutput2QS200.Enabled = True
                gbOutput2Merlin.Enabled = True
            ElseIf intOutputNumber = 3 Then
                gbOutput3QS200.Enabled = True
                gbOutput3Merlin.Enabled = True
            ElseIf intOutputNumber = 4 Then
                gbOutput4QS200.Enabled = True
                gbOutput4Merlin.Enabled = True
            End If
        End If

    End Sub

    Private Sub rbOP11To10_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP11To10.EnabledChanged, OP1_OutputSettings_Relay.EnabledChanged, rbOP1Relay.EnabledChanged, OP1RelaySwitchingPoints.EnabledChanged

    End Sub

    Private Sub vsb_MinLevel_OPX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vsb_MinLevel_OP1.ValueChanged, vsb_MinLevel_OP2.ValueChanged, vsb_MinLevel_OP3.ValueChanged, vsb_MinLevel_OP4.ValueChanged, vsb_MaxLevel_OP3.ValueChanged, vsb_MaxLevel_OP2.ValueChanged, vsb_MaxLevel_OP1.ValueChanged, vsb_MaxLevel_OP4.ValueChanged
        Dim intOPNumber As Int16, intTmpMinLevel As Int16, intTmpMaxLevel As Int16, intTmpChangeValue As Int16
        Dim vsbMaster As VScrollBar, vsbSlave As VScrollBar, lblMinLevel As Label, lblMaxLevel As Label

        Try
            ' This handler runs only once bolStartup is True and no programmatic update is under
            ' way. If the MisaNor form cannot be read, the change is ignored.
            If My.Forms.MisaNor.bolStartup = False Then Exit Sub
            If My.Forms.MisaNor.bolNoUpdate = True Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        ' The sender may be any of the eight min or max bars. The OP1 controls are preset as
        ' defaults before the Select picks the real pair.
        Dim temp As VScrollBar = sender
        vsbMaster = vsb_MinLevel_OP1
        vsbSlave = vsb_MaxLevel_OP1
        lblMinLevel = lbl_MinLevel_OP1
        lblMaxLevel = lbl_MaxLevel_OP1
        ' Both name patterns, "vsb_MinLevel_OP" and "vsb_MaxLevel_OP", are 15 characters long, so
        ' Substring(15) leaves the output digit. For example, "vsb_MaxLevel_OP3" gives "3".
        intOPNumber = temp.Name.Substring(15)
        Dim intDifference As Int16 = 0
        ' Smallest gap, in level units, that is kept between an output's minimum and maximum.
        Dim intSpacing As Int16 = 50

        ' The digit string is compared against numeric cases. Any value other than 1-3 falls to
        ' Case Else and uses output 4.
        Select Case temp.Name.Substring(15)
            Case 1
                vsbMaster = vsb_MinLevel_OP1
                vsbSlave = vsb_MaxLevel_OP1
                lblMinLevel = lbl_MinLevel_OP1
                lblMaxLevel = lbl_MaxLevel_OP1
            Case 2
                vsbMaster = vsb_MinLevel_OP2
                vsbSlave = vsb_MaxLevel_OP2
                lblMinLevel = lbl_MinLevel_OP2
                lblMaxLevel = lbl_MaxLevel_OP2
            Case 3
                vsbMaster = vsb_MinLevel_OP3
                vsbSlave = vsb_MaxLevel_OP3
                lblMinLevel = lbl_MinLevel_OP3
                lblMaxLevel = lbl_MaxLevel_OP3
            Case Else
                vsbMaster = vsb_MinLevel_OP4
                vsbSlave = vsb_MaxLevel_OP4
                lblMinLevel = lbl_MinLevel_OP4
                lblMaxLevel = lbl_MaxLevel_OP4
        End Select

        ' The bars are inverted: level = 255 - scroll value. A scroll value of 0 therefore means
        ' level 255.
        intTmpChangeValue = 255 - temp.Value
        intTmpMinLevel = 255 - vsbMaster.Value
        intTmpMaxLevel = 255 - vsbSlave.Value

        ' Whichever bar moved wins, and the other is pushed to keep the gap. Example: the min bar
        ' at 30 gives min 225 with max at 240. Since 225 + 50 > 240, max becomes 275, which is
        ' clamped to 255, and min is pulled back to 205. The dragged bar therefore jumps back.
        If temp.Name.Contains("Min") Then
            ' Minimum level is changing
            If intTmpMinLevel + intSpacing > intTmpMaxLevel Then
                intTmpMaxLevel = intTmpMinLevel + intSpacing
            End If

            If intTmpMaxLevel > 255 Then
                intTmpMaxLevel = 255
                intTmpMinLevel = 255 - intSpacing
            End If

        Else
            ' Maximum level is changing
            If intTmpMaxLevel - intSpacing < intTmpMinLevel Then
                intTmpMinLevel = intTmpMaxLevel - intSpacing
            End If

            ' Example: max level 40 with min 20 gives min -10 above, so min becomes 0 and max is
            ' pushed up to 50.
            If intTmpMinLevel < 0 Then
                intTmpMinLevel = 0
                intTmpMaxLevel = intSpacing
            End If

        End If


        ' Writing the bar values raises ValueChanged on these same bars. With the flag set, those
        ' nested calls leave at the guard instead of reapplying the rules. The flag is cleared
        ' straight after.
        My.Forms.MisaNor.bolNoUpdate = True
        ' Levels are converted back to inverted scroll values, and the labels show the level
        ' numbers themselves.
        vsbMaster.Value = 255 - intTmpMinLevel
        lblMinLevel.Text = intTmpMinLevel
        vsbSlave.Value = 255 - intTmpMaxLevel
        lblMaxLevel.Text = intTmpMaxLevel
        My.Forms.MisaNor.bolNoUpdate = False

        ' Only a change on output 1 is copied to outputs 2-4, and only while force-match is on.
        ' The flag is already cleared here, so each copied bar whose value actually changes
        ' re-enters this handler for its own output.
        If chk_ForceMatchChan1.Checked = True AndAlso intOPNumber = 1 Then
            lbl_MinLevel_OP2.Text = lbl_MinLevel_OP1.Text
            lbl_MinLevel_OP3.Text = lbl_MinLevel_OP1.Text
            lbl_MinLevel_OP4.Text = lbl_MinLevel_OP1.Text

            vsb_MinLevel_OP2.Value = vsb_MinLevel_OP1.Value
            vsb_MinLevel_OP3.Value = vsb_MinLevel_OP1.Value
            vsb_MinLevel_OP4.Value = vsb_MinLevel_OP1.Value

            lbl_MaxLevel_OP2.Text = lbl_MaxLevel_OP1.Text
            lbl_MaxLevel_OP3.Text = lbl_MaxLevel_OP1.Text
            lbl_MaxLevel_OP4.Text = lbl_MaxLevel_OP1.Text

            vsb_MaxLevel_OP2.Value = vsb_MaxLevel_OP1.Value
            vsb_MaxLevel_OP3.Value = vsb_MaxLevel_OP1.Value
            vsb_MaxLevel_OP4.Value = vsb_MaxLevel_OP1.Value
        End If

        ' After each accepted change the preset radio buttons are re-synced to the new label
        ' values.
        Call UpdateDimmingRangeCheckBoxes()

    End Sub

    ''' <summary>
    ''' When checked, this disables the min/max groups of outputs 2-4 and copies output 1's labels
    ''' and bar values to them. When unchecked, it re-enables the groups but leaves the copied
    ''' values in place.
    ''' </summary>
    Private Sub chk_ForceMatchChan1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ForceMatchChan1.CheckedChanged
        If chk_ForceMatchChan1.Checked = True Then
            gb_OP2_MinMax.Enabled = False
            gb_OP3_MinMax.Enabled = False
            gb_OP4_MinMax.Enabled = False

            lbl_MinLevel_OP2.Text = lbl_MinLevel_OP1.Text
            lbl_MinLevel_OP3.Text = lbl_MinLevel_OP1.Text
            lbl_MinLevel_OP4.Text = lbl_MinLevel_OP1.Text

            vsb_MinLevel_OP2.Value = vsb_MinLevel_OP1.Value
            vsb_MinLevel_OP3.Value = vsb_MinLevel_OP1.Value
            vsb_MinLevel_OP4.Value = vsb_MinLevel_OP1.Value

            lbl_MaxLevel_OP2.Text = lbl_MaxLevel_OP1.Text
            lbl_MaxLevel_OP3.Text = lbl_MaxLevel_OP1.Text
            lbl_MaxLevel_OP4.Text = lbl_MaxLevel_OP1.Text

            vsb_MaxLevel_OP2.Value = vsb_MaxLevel_OP1.Value
            vsb_MaxLevel_OP3.Value = vsb_MaxLevel_OP1.Value
            vsb_MaxLevel_OP4.Value = vsb_MaxLevel_OP1.Value
        Else
            gb_OP2_MinMax.Enabled = True
            gb_OP3_MinMax.Enabled = True
            gb_OP4_MinMax.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sequential mode locks addresses 2-4 and derives them from the first: address 1 plus 1, 2 and
    ''' 3.
    ''' </summary>
    Private Sub chkSequential_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSequential.CheckedChanged
        If chkSequential.Checked = True Then
            Output2QS200Address.Enabled = False
            Output3QS200Address.Enabled = False
            Output4QS200Address.Enabled = False


            ' If assigning the sum throws, that address is set to 512 instead. For example, with
            ' address 1 at 510, a control that rejects 513 ends up with 512 for output 4.
            Try

                Output2QS200Address.Value = Output1QS200Address.Value + 1
            Catch ex As Exception
                Output2QS200Address.Value = 512
            End Try
            Try

                Output3QS200Address.Value = Output1QS200Address.Value + 2

            Catch ex As Exception
                Output3QS200Address.Value = 512
            End Try
            Try

                Output4QS200Address.Value = Output1QS200Address.Value + 3
            Catch ex As Exception
                Output4QS200Address.Value = 512
            End Try

        Else
            Output2QS200Address.Enabled = True
            Output3QS200Address.Enabled = True
            Output4QS200Address.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Repeats the sequential address update on each key release in the first address box, using
    ''' the same offsets and the same 512 fallback.
    ''' </summary>
    Private Sub Output1QS200Address_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Output1QS200Address.KeyUp
        If chkSequential.Checked = True Then
            Try

                Output2QS200Address.Value = Output1QS200Address.Value + 1

            Catch ex As Exception
                Output2QS200Address.Value = 512
            End Try
            Try
                Output3QS200Address.Value = Output1QS200Address.Value + 2

            Catch ex As Exception
                Output3QS200Address.Value = 512
            End Try
            Try

                Output4QS200Address.Value = Output1QS200Address.Value + 3
            Catch ex As Exception
                Output4QS200Address.Value = 512
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same sequential update as on key release, run whenever the first address value changes.
    ''' </summary>
    Private Sub Output1QS200Address_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output1QS200Address.ValueChanged
        If chkSequential.Checked = True Then
            Try
                Output2QS200Address.Value = Output1QS200Address.Value + 1
            Catch ex As Exception
                Output2QS200Address.Value = 512
            End Try
            Try
                Output3QS200Address.Value = Output1QS200Address.Value + 2

            Catch ex As Exception

                Output3QS200Address.Value = 512
            End Try
            Try
                Output4QS200Address.Value = Output1QS200Address.Value + 3

            Catch ex As Exception
                Output4QS200Address.Value = 512
            End Try
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all twelve preset buttons: three presets for each of four outputs.
    ''' </summary>
    Private Sub rb_0Per_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_0Per_1.CheckedChanged, rb_0Per_2.CheckedChanged, rb_0Per_3.CheckedChanged, rb_0Per_4.CheckedChanged, rb_1Per_1.CheckedChanged, rb_1Per_2.CheckedChanged, rb_1Per_3.CheckedChanged, rb_1Per_4.CheckedChanged, rb_3Per_1.CheckedChanged, rb_3Per_2.CheckedChanged, rb_3Per_3.CheckedChanged, rb_3Per_4.CheckedChanged
        Dim myButton As RadioButton = sender
        Dim strButtonName As String = myButton.Name

        ' Unchecking the previously selected button also raises this event, so only the button
        ' that became checked acts.
        If myButton.Checked = False Then Exit Sub

        ' Each preset sets the max bar to 0 (level 255) and the min bar to 255, 169 or 129. These
        ' give levels 0, 86 and 126 (255 - 169 = 86, 255 - 129 = 126), the same pairs that
        ' UpdateDimmingRangeCheckBoxes recognises. These writes go through the min/max scroll
        ' handler, which updates the labels.
        Select Case strButtonName
            Case Is = "rb_0Per_1"
                vsb_MaxLevel_OP1.Value = 0
                vsb_MinLevel_OP1.Value = 255
            Case Is = "rb_0Per_2"
                vsb_MaxLevel_OP2.Value = 0
                vsb_MinLevel_OP2.Value = 255
            Case Is = "rb_0Per_3"
                vsb_MaxLevel_OP3.Value = 0
                vsb_MinLevel_OP3.Value = 255
            Case Is = "rb_0Per_4"
                vsb_MaxLevel_OP4.Value = 0
                vsb_MinLevel_OP4.Value = 255
            Case Is = "rb_1Per_1"
                vsb_MaxLevel_OP1.Value = 0
                vsb_MinLevel_OP1.Value = 169
            Case Is = "rb_1Per_2"
                vsb_MaxLevel_OP2.Value = 0
                vsb_MinLevel_OP2.Value = 169
            Case Is = "rb_1Per_3"
                vsb_MaxLevel_OP3.Value = 0
                vsb_MinLevel_OP3.Value = 169
            Case Is = "rb_1Per_4"
                vsb_MaxLevel_OP4.Value = 0
                vsb_MinLevel_OP4.Value = 169
            Case Is = "rb_3Per_1"
                vsb_MaxLevel_OP1.Value = 0
                vsb_MinLevel_OP1.Value = 129
            Case Is = "rb_3Per_2"
                vsb_MaxLevel_OP2.Value = 0
                vsb_MinLevel_OP2.Value = 129
            Case Is = "rb_3Per_3"
                vsb_MaxLevel_OP3.Value = 0
                vsb_MinLevel_OP3.Value = 129
            Case Is = "rb_3Per_4"
                vsb_MaxLevel_OP4.Value = 0
                vsb_MinLevel_OP4.Value = 129
        End Select


    End Sub

    Private Sub UpdateDimmingRangeCheckBoxes()
        ' The label texts are converted to numbers for the comparisons below, so the labels must
        ' hold numeric text.
        Dim intMaxLevel As Integer = lbl_MaxLevel_OP1.Text
        Dim intMinLevel As Integer = lbl_MinLevel_OP1.Text

        ' Check  Output 1 Dimming Range Options
        If lbl_MinLevel_OP1.Text = 0 And lbl_MaxLevel_OP1.Text = 255 Then
            ' Checking a preset here raises the preset handler, which writes scroll values for
            ' these same levels. Values that are already equal raise no further change.
            rb_0Per_1.Checked = True
        ElseIf lbl_MinLevel_OP1.Text = 86 And lbl_MaxLevel_OP1.Text = 255 Then
            rb_1Per_1.Checked = True
        ElseIf lbl_MinLevel_OP1.Text = 126 And lbl_MaxLevel_OP1.Text = 255 Then
            rb_3Per_1.Checked = True
        Else
            ' Levels that match no preset clear all three buttons, so no preset appears selected
            ' for a custom range. The same pattern is repeated for outputs 2-4.
            rb_0Per_1.Checked = False
            rb_1Per_1.Checked = False
            rb_3Per_1.Checked = False
        End If

        ' Check  Output 2 Dimming Range Options
        If lbl_MinLevel_OP2.Text = 0 And lbl_MaxLevel_OP2.Text = 255 Then
            rb_0Per_2.Checked = True
        ElseIf lbl_MinLevel_OP2.Text = 86 And lbl_MaxLevel_OP2.Text = 255 Then
            rb_1Per_2.Checked = True
        ElseIf lbl_MinLevel_OP2.Text = 126 And lbl_MaxLevel_OP2.Text = 255 Then
            rb_3Per_2.Checked = True
        Else
            rb_0Per_2.Checked = False
            rb_1Per_2.Checked = False
            rb_3Per_2.Checked = False
        End If

        ' Check  Output 3 Dimming Range Options
        If lbl_MinLevel_OP3.Text = 0 And lbl_MaxLevel_OP3.Text = 255 Then
            rb_0Per_3.Checked = True
        ElseIf lbl_MinLevel_OP3.Text = 86 And lbl_MaxLevel_OP3.Text = 255 Then
            rb_1Per_3.Checked = True
        ElseIf lbl_MinLevel_OP3.Text = 126 And lbl_MaxLevel_OP3.Text = 255 Then
            rb_3Per_3.Checked = True
        Else
            rb_0Per_3.Checked = False
            rb_1Per_3.Checked = False
            rb_3Per_3.Checked = False
        End If

        ' Check  Output 4 Dimming Range Options
        If lbl_MinLevel_OP4.Text = 0 And lbl_MaxLevel_OP4.Text = 255 Then
            rb_0Per_4.Checked = True
        ElseIf lbl_MinLevel_OP4.Text = 86 And lbl_MaxLevel_OP4.Text = 255 Then
            rb_1Per_4.Checked = True
        ElseIf lbl_MinLevel_OP4.Text = 126 And lbl_MaxLevel_OP4.Text = 255 Then
            rb_3Per_4.Checked = True
        Else
            rb_0Per_4.Checked = False
            rb_1Per_4.Checked = False
            rb_3Per_4.Checked = False
        End If
    End Sub

End Class
