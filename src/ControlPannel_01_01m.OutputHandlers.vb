' Drives the output-settings controls of a four-output control panel. Scene-level scrollbars are
' turned into two-digit hex strings. Protocol radio buttons are kept in step across all four
' outputs. Each output's min/max dimming scrollbars are clamped so that max stays at least 50
' above min. The min/max handler sets MisaNor.bolNoUpdate while it writes back to its own
' scrollbars, so the ValueChanged events this raises return early, and it then calls
' UpdateDimmingRangeCheckBoxes to mark any matching 0%/1%/3% preset. Picking a preset writes the
' scrollbars, which re-enters that handler. chk_ForceMatchChan1 copies output 1's range to outputs
' 2–4, and chkSequential makes the QS200 addresses of outputs 2–4 follow output 1.
Option Explicit On
Imports System.Windows.Forms

Partial Public Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

#Region " Obsolete "
    
    ''' <summary>
    ''' Refreshes the level labels first, then scales the scroll value by 2.55 and stores it as two
    ''' uppercase hex digits. For example, a value of 40 gives CInt(102.0) = 102, stored as "66". If
    ''' the conversion throws, the stored level falls back to "00".
    ''' </summary>
    Private Sub hsbOP4Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene5.Scroll
        Dim HEX As Integer
        Update_Light_Level_Labels()
        Try
            HEX = CInt(2.55 * hsbOP4Scene5.Value)
            strChan4Scene5Level = HEX.ToString("X2")
        Catch ex As Exception
            strChan4Scene5Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same scale-and-format steps as the scene 5 handler, writing strChan4Scene4Level.
    ''' </summary>
    Private Sub hsbOP4Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene4.Scroll
        Dim HEX As Integer
        Update_Light_Level_Labels()
        Try
            HEX = CInt(2.55 * hsbOP4Scene4.Value)
            strChan4Scene4Level = HEX.ToString("X2")
        Catch ex As Exception
            strChan4Scene4Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same steps again, writing strChan4Scene3Level.
    ''' </summary>
    Private Sub hsbOP4Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene3.Scroll
        Dim HEX As Integer
        Update_Light_Level_Labels()
        Try
            HEX = CInt(2.55 * hsbOP4Scene3.Value)
            strChan4Scene3Level = HEX.ToString("X2")
        Catch ex As Exception
            strChan4Scene3Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same steps again, writing strChan4Scene2Level.
    ''' </summary>
    Private Sub hsbOP4Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene2.Scroll
        Dim HEX As Integer
        Update_Light_Level_Labels()
        Try
            HEX = CInt(2.55 * hsbOP4Scene2.Value)
            strChan4Scene2Level = HEX.ToString("X2")
        Catch ex As Exception
            strChan4Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same steps again, writing strChan4Scene7Level.
    ''' </summary>
    Private Sub hsbOP4Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene7.Scroll
        Dim HEX As Integer
        Update_Light_Level_Labels()
        Try
            HEX = CInt(2.55 * hsbOP4Scene7.Value)
            strChan4Scene7Level = HEX.ToString("X2")
        Catch ex As Exception
            strChan4Scene7Level = "00"
        End Try
    End Sub

#End Region

#Region "I/O Tab"

    ''' <summary>
    ''' The master control is shown only while the channel value is exactly 1; any other value hides
    ''' it.
    ''' </summary>
    Private Sub Output1Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output1Channel.ValueChanged
        If Output1Channel.Value = 1 Then
            Output1Master.Visible = True
        Else
            Output1Master.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for output 2's master control.
    ''' </summary>
    Private Sub Output2Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output2Channel.ValueChanged
        If Output2Channel.Value = 1 Then
            Output2Master.Visible = True
        Else
            Output2Master.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for output 3's master control.
    ''' </summary>
    Private Sub Output3Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output3Channel.ValueChanged
        If Output3Channel.Value = 1 Then
            Output3Master.Visible = True
        Else
            Output3Master.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for output 4's master control.
    ''' </summary>
    Private Sub Output4Channel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Output4Channel.ValueChanged
        If Output4Channel.Value = 1 Then
            Output4Master.Visible = True
        Else
            Output4Master.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checking any output's DSI button checks the DSI buttons of the other three, so all outputs
    ''' share one protocol. Each of those assignments fires the matching handler, but the buttons it
    ''' targets are already checked, so no further CheckedChanged is raised and the chain stops.
    ''' </summary>
    Private Sub rbOP1_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1_DSI.CheckedChanged
        If rbOP1_DSI.Checked Then
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the output 1 DSI handler, started from output 2.
    ''' </summary>
    Private Sub rbOP2_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2_DSI.CheckedChanged
        If rbOP2_DSI.Checked Then
            rbOP1_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the output 1 DSI handler, started from output 3.
    ''' </summary>
    Private Sub rbOP3_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3_DSI.CheckedChanged
        If rbOP3_DSI.Checked Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the output 1 DSI handler, started from output 4.
    ''' </summary>
    Private Sub rbOP4_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4_DSI.CheckedChanged
        If rbOP4_DSI.Checked Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps all four DALI buttons in step the same way as the DSI handlers. It also shows this
    ''' output's dim-range panel only while its DALI button is checked, and hides it as soon as the
    ''' button becomes unchecked.
    ''' </summary>
    Private Sub rbOP1_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1_DALI.CheckedChanged
        If rbOP1_DALI.Checked Then
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True
            pan_DimRange_1.Visible = True
        Else
            pan_DimRange_1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same DALI sync for output 2, toggling pan_DimRange_2.
    ''' </summary>
    Private Sub rbOP2_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2_DALI.CheckedChanged
        If rbOP2_DALI.Checked Then
            rbOP1_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True
            pan_DimRange_2.Visible = True
        Else
            pan_DimRange_2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same DALI sync for output 3, toggling pan_DimRange_3.
    ''' </summary>
    Private Sub rbOP3_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3_DALI.CheckedChanged
        If rbOP3_DALI.Checked Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP4_DALI.Checked = True
            pan_DimRange_3.Visible = True
        Else
            pan_DimRange_3.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same DALI sync for output 4, toggling pan_DimRange_4.
    ''' </summary>
    Private Sub rbOP4_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4_DALI.CheckedChanged
        If rbOP4_DALI.Checked Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
            pan_DimRange_4.Visible = True
        Else
            pan_DimRange_4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Parses the text as base-16 into an Int16, then scales by 100/255 and rounds with CInt. For
    ''' example, "FF" gives 100, and "80" (128) gives CInt(50.196) = 50. There is no catch, so text
    ''' that is not hex throws to the caller.
    ''' </summary>
    Private Function ConvertHexToPercent(ByVal strHex As String) As Integer
        Dim intDEC As Integer
        intDEC = Convert.ToInt16(strHex, 16)
        intDEC = Convert.ToInt16(strHex, 16)
        ConvertHexToPercent = CInt(0.39215686274509803 * intDEC)
    End Function

    ''' <summary>
    ''' Inverse scaling of ConvertHexToPercent: the percent is multiplied by 2.55 and rounded by
    ''' CInt. For example, 100 gives 255 and 20 gives 51.
    ''' </summary>
    Private Function ConvertPercentToDec(ByVal intPercent As Integer) As Integer
        Dim intResult As Integer
        intResult = CInt(2.55 * intPercent)
        ConvertPercentToDec = intResult
    End Function

    Private Sub OP1_OutputSettings_Relay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' One handler serves all four disable checkboxes. The output number is the last character of
    ''' the sender's name, so chk_DisableOuput_3 gives 3, converted implicitly to Short. Checking
    ''' disables both the QS200 and Merlin group boxes of that output, and unchecking re-enables
    ''' them. A name ending in any other digit matches no case, so nothing changes.
    ''' </summary>
    Private Sub chk_DisableOuput_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_DisableOuput_1.CheckedChanged, chk_DisableOuput_2.CheckedChanged, chk_DisableOuput_3.CheckedChanged, chk_DisableOuput_4.CheckedChanged
        Dim chkBox As CheckBox
        Dim shoOutput As Short
        Dim strName As String
        chkBox = DirectCast(sender, CheckBox)
        strName = chkBox.Name
        shoOutput = strName.Substring(strName.Length - 1)
        If chkBox.Checked Then
            Select Case shoOutput
                Case 1
                    gbOutput1QS200.Enabled = False
                    gbOutput1Merlin.Enabled = False
                Case 2
                    gbOutput2QS200.Enabled = False
                    gbOutput2Merlin.Enabled = False
                Case 3
                    gbOutput3QS200.Enabled = False
                    gbOutput3Merlin.Enabled = False
                Case 4
                    gbOutput4QS200.Enabled = False
                    gbOutput4Merlin.Enabled = False
            End Select
        Else
            Select Case shoOutput
                Case 1
                    gbOutput1QS200.Enabled = True
                    gbOutput1Merlin.Enabled = True
                Case 2
                    gbOutput2QS200.Enabled = True
                    gbOutput2Merlin.Enabled = True
                Case 3
                    gbOutput3QS200.Enabled = True
                    gbOutput3Merlin.Enabled = True
                Case 4
                    gbOutput4QS200.Enabled = True
                    gbOutput4Merlin.Enabled = True
            End Select
        End If

    End Sub

    Private Sub rbOP11To10_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OP1_OutputSettings_Relay.EnabledChanged, rbOP1Relay.EnabledChanged, rbOP11To10.EnabledChanged, OP1RelaySwitchingPoints.EnabledChanged
    End Sub

    ''' <summary>
    ''' One handler serves all eight min/max scrollbars. The bars are inverted: level = 255 − Value,
    ''' so a bar at 0 means level 255. It runs only while MisaNor.bolStartup is True and bolNoUpdate
    ''' is False. If reading either flag throws, it also exits.
    ''' </summary>
    Private Sub vsb_MinLevel_OPX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    vsb_MinLevel_OP1.ValueChanged, vsb_MaxLevel_OP1.ValueChanged, vsb_MinLevel_OP2.ValueChanged, vsb_MaxLevel_OP2.ValueChanged _
    , vsb_MinLevel_OP3.ValueChanged, vsb_MaxLevel_OP3.ValueChanged, vsb_MinLevel_OP4.ValueChanged, vsb_MaxLevel_OP4.ValueChanged


        Dim vsb_MinLevel, vsb_MaxLevel As VScrollBar
        Dim lbl_MinLevel, lbl_MaxLevel As Label

        Dim vsb_ThisDimLevel As VScrollBar
        Dim shoOutput As Short
        Dim shoSuggestedMin As Short = 0
        Dim shoSugestedMax As Short = 50
        Dim shoThisMin, shoThisMax, shoThisMinC, shoThisMaxC As Short

        Try
            If Not MisaNor.bolStartup Then Exit Sub
            If MisaNor.bolNoUpdate Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        vsb_ThisDimLevel = DirectCast(sender, VScrollBar)

        ' Output 1's controls are preset here, but the Select below assigns all four variables in
        ' every case, including Case Else.
        vsb_MinLevel = vsb_MinLevel_OP1
        vsb_MaxLevel = vsb_MaxLevel_OP1
        lbl_MinLevel = lbl_MinLevel_OP1
        lbl_MaxLevel = lbl_MaxLevel_OP1

        ' Substring(15) skips the 15-character prefix "vsb_MinLevel_OP" or "vsb_MaxLevel_OP",
        ' leaving the output digit, for example "3". The Select compares that text numerically,
        ' and any value other than 1, 2 or 3 falls through to output 4.
        shoOutput = vsb_ThisDimLevel.Name.Substring(15)

        Select Case vsb_ThisDimLevel.Name.Substring(15)
            Case 1
                vsb_MinLevel = vsb_MinLevel_OP1
                vsb_MaxLevel = vsb_MaxLevel_OP1
                lbl_MinLevel = lbl_MinLevel_OP1
                lbl_MaxLevel = lbl_MaxLevel_OP1
            Case 2
                vsb_MinLevel = vsb_MinLevel_OP2
                vsb_MaxLevel = vsb_MaxLevel_OP2
                lbl_MinLevel = lbl_MinLevel_OP2
                lbl_MaxLevel = lbl_MaxLevel_OP2
            Case 3
                vsb_MinLevel = vsb_MinLevel_OP3
                vsb_MaxLevel = vsb_MaxLevel_OP3
                lbl_MinLevel = lbl_MinLevel_OP3
                lbl_MaxLevel = lbl_MaxLevel_OP3
            Case Else
                vsb_MinLevel = vsb_MinLevel_OP4
                vsb_MaxLevel = vsb_MaxLevel_OP4
                lbl_MinLevel = lbl_MinLevel_OP4
                lbl_MaxLevel = lbl_MaxLevel_OP4
        End Select

        shoThisMin = 255 - vsb_ThisDimLevel.Value
        ' Both bars of the selected output are read as levels, whichever of the two actually
        ' moved.
        shoThisMinC = 255 - vsb_MinLevel.Value
        shoThisMaxC = 255 - vsb_MaxLevel.Value

        ' Moving a Min bar pushes max up to min + 50 when the gap is smaller. If that passes 255,
        ' max is pinned at 255 and min is pulled back to 205. For example, min 230 with max 240
        ' first gives max 280, which then becomes max 255 and min 205.
        If vsb_ThisDimLevel.Name.Contains("Min") Then
            'Dont change something in a way that confuses the user 
            If shoThisMinC + shoSugestedMax > shoThisMaxC Then shoThisMaxC = shoThisMinC + shoSugestedMax

            If shoThisMaxC > 255 Then
                shoThisMaxC = 255
                shoThisMinC = 255 - shoSugestedMax
            End If
        Else
            ' Moving a Max bar pushes min down to max − 50 when the gap is smaller. If that goes
            ' below 0, min becomes 0 and max 50. For example, max 30 with min 10 first gives min
            ' −20, which then becomes min 0 and max 50.
            If shoThisMaxC - shoSugestedMax < shoThisMinC Then shoThisMinC = shoThisMaxC - shoSugestedMax

            If shoThisMinC < 0 Then
                shoThisMinC = 0
                shoThisMaxC = shoSugestedMax
            End If

        End If

        'Flag -- don't keep changing values... if this method itself changes them
        MisaNor.bolNoUpdate = True
        ' Writes the clamped pair back as inverted bar values and shows the plain levels in the
        ' labels. The bolNoUpdate flag set just above makes the ValueChanged events raised by
        ' these writes return at once, so the pair is not re-clamped half-written.
        vsb_MinLevel.Value = 255 - shoThisMinC
        lbl_MinLevel.Text = shoThisMinC
        vsb_MaxLevel.Value = 255 - shoThisMaxC
        lbl_MaxLevel.Text = shoThisMaxC
        ' The flag is cleared before the force-match copy below, so the bar writes for outputs 2–4
        ' re-enter this handler for those outputs.
        MisaNor.bolNoUpdate = False

        ' With force-match on, a change to output 1 copies its labels and bar values to outputs
        ' 2–4. Changes to the other outputs are not copied.
        If chk_ForceMatchChan1.Checked Then
            If shoOutput = 1 Then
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
        End If

        ' Re-marks the preset radio buttons for all four outputs from the labels just written.
        UpdateDimmingRangeCheckBoxes()

    End Sub
    ''' <summary>
    ''' Force-match disables the min/max group boxes of outputs 2–4 and copies output 1's labels and
    ''' bars into them once. Unchecking only re-enables the boxes and leaves the copied values in
    ''' place.
    ''' </summary>
    Private Sub chk_ForceMatchChan1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ForceMatchChan1.CheckedChanged
        If chk_ForceMatchChan1.Checked Then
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
    ''' Sequential mode locks address boxes 2–4 and sets them to output 1's address +1, +2 and +3.
    ''' Each assignment has its own catch, so if one throws, only that box falls back to 512 and the
    ''' others are still set.
    ''' </summary>
    Private Sub chkSequential_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSequential.CheckedChanged

        If chkSequential.Checked Then
            Output2QS200Address.Enabled = False
            Output3QS200Address.Enabled = False
            Output4QS200Address.Enabled = False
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
    ''' Repeats the sequential update on each key release in output 1's address box, alongside the
    ''' ValueChanged handler below.
    ''' </summary>
    Private Sub Output1QS200Address_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Output1QS200Address.KeyUp
        If chkSequential.Checked Then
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
    ''' Same sequential update, run whenever output 1's address value changes.
    ''' </summary>
    Private Sub Output1QS200Address_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output1QS200Address.ValueChanged
        If chkSequential.Checked Then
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
    ''' One handler serves all twelve preset buttons. It acts only when the sender becomes checked,
    ''' because unchecking also raises CheckedChanged. Each preset sets the Max bar to 0 (level 255)
    ''' and the Min bar to 255, 169 or 129, which are levels 0, 86 and 126. These writes raise
    ''' ValueChanged on the bars, so the min/max handler then clamps, updates the labels and
    ''' re-marks the presets.
    ''' </summary>
    Private Sub rb_0Per_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_0Per_1.CheckedChanged, rb_1Per_1.CheckedChanged, rb_3Per_1.CheckedChanged, rb_0Per_2.CheckedChanged, rb_1Per_2.CheckedChanged, rb_3Per_2.CheckedChanged, rb_0Per_3.CheckedChanged, rb_1Per_3.CheckedChanged, rb_3Per_3.CheckedChanged, rb_0Per_4.CheckedChanged, rb_1Per_4.CheckedChanged, rb_3Per_4.CheckedChanged
        Dim rb As RadioButton
        Dim strName As String

        rb = CType(sender, RadioButton)

        strName = rb.Name


        If Not rb.Checked Then Exit Sub

        Select Case strName
            Case "rb_0Per_1"
                vsb_MaxLevel_OP1.Value = 0
                vsb_MinLevel_OP1.Value = 255
            Case "rb_0Per_2"
                vsb_MaxLevel_OP2.Value = 0
                vsb_MinLevel_OP2.Value = 255
            Case "rb_0Per_3"
                vsb_MaxLevel_OP3.Value = 0
                vsb_MinLevel_OP3.Value = 255
            Case "rb_0Per_4"
                vsb_MaxLevel_OP4.Value = 0
                vsb_MinLevel_OP4.Value = 255

            Case "rb_1Per_1"
                vsb_MaxLevel_OP1.Value = 0
                vsb_MinLevel_OP1.Value = 169
            Case "rb_1Per_2"
                vsb_MaxLevel_OP2.Value = 0
                vsb_MinLevel_OP2.Value = 169
            Case "rb_1Per_3"
                vsb_MaxLevel_OP3.Value = 0
                vsb_MinLevel_OP3.Value = 169
            Case "rb_1Per_4"
                vsb_MaxLevel_OP4.Value = 0
                vsb_MinLevel_OP4.Value = 169

            Case "rb_3Per_1"
                vsb_MaxLevel_OP1.Value = 0
                vsb_MinLevel_OP1.Value = 129
            Case "rb_3Per_2"
                vsb_MaxLevel_OP2.Value = 0
                vsb_MinLevel_OP2.Value = 129
            Case "rb_3Per_3"
                vsb_MaxLevel_OP3.Value = 0
                vsb_MinLevel_OP3.Value = 129
            Case "rb_3Per_4"
                vsb_MaxLevel_OP4.Value = 0
                vsb_MinLevel_OP4.Value = 129
        End Select
    End Sub


    ''' <summary>
    ''' Compares each output's label pair with the three presets: min 0, 86 or 126 together with max
    ''' 255 checks the 0%, 1% or 3% button. The label text is converted implicitly to a number for
    ''' each comparison. The two locals read from output 1's labels take no part in the matching.
    ''' </summary>
    Private Sub UpdateDimmingRangeCheckBoxes()
        Dim ThisMinLevel, ThisMaxLevel As Integer

        ThisMaxLevel = lbl_MaxLevel_OP1.Text
        ThisMinLevel = lbl_MinLevel_OP1.Text

        ' -- CHANNEL 1
        If lbl_MinLevel_OP1.Text = 0 And lbl_MaxLevel_OP1.Text = 255 Then
            ' Checking a button that was unchecked raises rb_0Per_1_CheckedChanged, which writes
            ' to the bars the preset values that the labels already show.
            rb_0Per_1.Checked = True
        ElseIf lbl_MinLevel_OP1.Text = 86 And lbl_MaxLevel_OP1.Text = 255 Then
            rb_1Per_1.Checked = True
        ElseIf lbl_MinLevel_OP1.Text = 126 And lbl_MaxLevel_OP1.Text = 255 Then
            rb_3Per_1.Checked = True
        Else
            ' A pair matching no preset unchecks all three buttons of that output, so a custom
            ' range shows no preset. Unchecking is ignored by the preset handler.
            rb_0Per_1.Checked = False
            rb_1Per_1.Checked = False
            rb_3Per_1.Checked = False
        End If
        ' -- CHANNEL 2
        If lbl_MinLevel_OP2.Text = 0 And lbl_MaxLevel_OP2.Text = 255 Then
            ' Output 2 uses the same three preset pairs as output 1.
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
        ' -- CHANNEL 3
        If lbl_MinLevel_OP3.Text = 0 And lbl_MaxLevel_OP3.Text = 255 Then
            ' Output 3 uses the same three preset pairs as output 1.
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
        ' -- CHANNEL 4
        If lbl_MinLevel_OP4.Text = 0 And lbl_MaxLevel_OP4.Text = 255 Then
            ' Output 4 uses the same three preset pairs as output 1.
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
#End Region

End Class
