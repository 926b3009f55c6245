' Handles the relay and scene controls of this panel for four outputs, OP1 to OP4. Each output has
' a relay-on and a relay-off vertical scrollbar, and each level is stored in an intHexRelayNOn or
' intHexRelayNOff field as 100 minus the bar value. The two scroll handlers for an output keep the
' on level at or above the off level by moving the other bar along with the one being dragged. A
' pair of radio buttons per output either disables the switching-point group and parks both bars
' at 1, or re-enables the group and rebuilds bar positions and labels from the stored fields, so
' the stored levels survive a trip through the other mode. Scene scrollbars share one label
' refresh routine, and each handler turns its bar's percentage into a two-digit hex string kept in
' a strChanNSceneMLevel field.
Partial Public Class ControlPannel_01_01
    Inherits System.Windows.Forms.UserControl

#Region "Relay Subs Part 1"

    ''' <summary>
    ''' Stores the OP1 on level from its bar and pushes the off bar along if needed. Because levels
    ''' are stored as 100 minus the bar value, a bar at 30 gives an on level of 70. If the off bar
    ''' then sits at 20 (level 80), it is raised to 30 so the off level also becomes 70.
    ''' </summary>
    Private Sub vsbOP1RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOnLevel.Scroll
        ' The bar is vertical and inverted, so a smaller Value means a higher level. Every other
        ' handler in this file converts between bar position and level with the same 100 minus
        ' Value rule, so changing it here alone would desynchronise them.
        intHexRelay1On = 100 - vsbOP1RelayOnLevel.Value

        lblOP1RelayOnLevel.Text = intHexRelay1On
        ' In bar terms the rule kept is off Value at least on Value. In level terms that means the
        ' off level never ends above the on level after the user moves the on bar.
        If vsbOP1RelayOffLevel.Value < vsbOP1RelayOnLevel.Value Then
            ' Setting Value from code raises ValueChanged rather than Scroll, so this assignment
            ' does not re-enter the off-level handler. That is also why the field and label are
            ' updated by hand on the next two lines.
            vsbOP1RelayOffLevel.Value = vsbOP1RelayOnLevel.Value
            ' The copy is taken from the on level just computed, so both fields match the shared
            ' bar position exactly.
            intHexRelay1Off = intHexRelay1On
            lblOP1RelayOffLevel.Text = intHexRelay1On
        End If
    End Sub

    ''' <summary>
    ''' Same on-bar logic as output 1, applied to output 2's bars, intHexRelay2On/Off fields and
    ''' labels.
    ''' </summary>
    Private Sub vsbOP2RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOnLevel.Scroll
        intHexRelay2On = 100 - vsbOP2RelayOnLevel.Value

        lblOP2RelayOnLevel.Text = intHexRelay2On
        ' Raises the off bar to the on bar's position whenever it lies below, keeping the output 2
        ' off level no higher than its on level.
        If vsbOP2RelayOffLevel.Value < vsbOP2RelayOnLevel.Value Then
            vsbOP2RelayOffLevel.Value = vsbOP2RelayOnLevel.Value
            intHexRelay2Off = intHexRelay2On
            lblOP2RelayOffLevel.Text = intHexRelay2On
        End If
    End Sub

    ''' <summary>
    ''' Output 3 on-level handler. It has the same conversion and the same clamp of the off bar, and
    ''' it must stay in step with the output 3 off-level handler further down.
    ''' </summary>
    Private Sub vsbOP3RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOnLevel.Scroll
        intHexRelay3On = 100 - vsbOP3RelayOnLevel.Value
        lblOP3RelayOnLevel.Text = intHexRelay3On
        If vsbOP3RelayOffLevel.Value < vsbOP3RelayOnLevel.Value Then
            vsbOP3RelayOffLevel.Value = vsbOP3RelayOnLevel.Value
            intHexRelay3Off = intHexRelay3On
            lblOP3RelayOffLevel.Text = intHexRelay3On
        End If
    End Sub

    ''' <summary>
    ''' Output 4 on-level handler, following the same pattern as outputs 1 to 3.
    ''' </summary>
    Private Sub vsbOP4RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOnLevel.Scroll
        intHexRelay4On = 100 - vsbOP4RelayOnLevel.Value
        lblOP4RelayOnLevel.Text = intHexRelay4On
        If vsbOP4RelayOffLevel.Value < vsbOP4RelayOnLevel.Value Then
            vsbOP4RelayOffLevel.Value = vsbOP4RelayOnLevel.Value
            intHexRelay4Off = intHexRelay4On
            lblOP4RelayOffLevel.Text = intHexRelay4On
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the on-level handler: it stores the OP1 off level and pulls the on bar along when
    ''' needed. For example, moving the off bar to 40 gives an off level of 60. If the on bar is at
    ''' 50 (level 50), it is lowered to 40 and the on level becomes 60 as well.
    ''' </summary>
    Private Sub vsbOP1RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOffLevel.Scroll
        intHexRelay1Off = 100 - vsbOP1RelayOffLevel.Value
        lblOP1RelayOffLevel.Text = intHexRelay1Off
        ' Enforces the same bar ordering as the on handler, on Value at most off Value, from the
        ' other side. Between the two handlers the off level cannot be left above the on level by
        ' either drag.
        If vsbOP1RelayOnLevel.Value > vsbOP1RelayOffLevel.Value Then
            ' Assigning Value in code does not raise Scroll, so the on field and label below must
            ' be set explicitly.
            vsbOP1RelayOnLevel.Value = vsbOP1RelayOffLevel.Value
            intHexRelay1On = intHexRelay1Off

            lblOP1RelayOnLevel.Text = intHexRelay1Off
        End If
    End Sub

    ''' <summary>
    ''' Output 2 off-level handler. It converts with 100 minus Value and lowers the on bar when it
    ''' would otherwise sit below the off level.
    ''' </summary>
    Private Sub vsbOP2RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOffLevel.Scroll
        intHexRelay2Off = 100 - vsbOP2RelayOffLevel.Value
        lblOP2RelayOffLevel.Text = intHexRelay2Off
        ' Keeps output 2's on level at or above its off level by moving the on bar to the off
        ' bar's position.
        If vsbOP2RelayOnLevel.Value > vsbOP2RelayOffLevel.Value Then
            vsbOP2RelayOnLevel.Value = vsbOP2RelayOffLevel.Value
            intHexRelay2On = intHexRelay2Off

            lblOP2RelayOnLevel.Text = intHexRelay2Off
        End If
    End Sub

    ''' <summary>
    ''' Output 3 off-level handler, the counterpart of vsbOP3RelayOnLevel_Scroll.
    ''' </summary>
    Private Sub vsbOP3RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOffLevel.Scroll
        intHexRelay3Off = 100 - vsbOP3RelayOffLevel.Value
        lblOP3RelayOffLevel.Text = intHexRelay3Off
        If vsbOP3RelayOnLevel.Value > vsbOP3RelayOffLevel.Value Then
            vsbOP3RelayOnLevel.Value = vsbOP3RelayOffLevel.Value
            intHexRelay3On = intHexRelay3Off
            lblOP3RelayOnLevel.Text = intHexRelay3Off
        End If
    End Sub

    ''' <summary>
    ''' Output 4 off-level handler. It is the last of the eight relay-level handlers, all of which
    ''' share one conversion and clamp rule.
    ''' </summary>
    Private Sub vsbOP4RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOffLevel.Scroll
        intHexRelay4Off = 100 - vsbOP4RelayOffLevel.Value
        lblOP4RelayOffLevel.Text = intHexRelay4Off
        If vsbOP4RelayOnLevel.Value > vsbOP4RelayOffLevel.Value Then
            vsbOP4RelayOnLevel.Value = vsbOP4RelayOffLevel.Value
            intHexRelay4On = intHexRelay4Off
            lblOP4RelayOnLevel.Text = intHexRelay4Off
        End If
    End Sub
#End Region 'Chan 1-4 Relay Subs
#Region "Relay Subs Part 2"

    ''' <summary>
    ''' Switches output 1 out of relay mode: it disables the switching-point group and parks both
    ''' bars and labels at 1.
    ''' </summary>
    Private Sub rbOP11To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP11To10.CheckedChanged
        ' CheckedChanged also fires when the button is cleared, so this test limits the work to
        ' the moment it becomes selected.
        If rbOP11To10.Checked = True Then
            OP1RelaySwitchingPoints.Enabled = False
            ' Only the bars and labels are reset. intHexRelay1On and intHexRelay1Off keep their
            ' values, which rbOP1Relay_CheckedChanged later uses to restore the previous switching
            ' points.
            vsbOP1RelayOffLevel.Value = 1
            vsbOP1RelayOnLevel.Value = 1
            lblOP1RelayOnLevel.Text = 1
            lblOP1RelayOffLevel.Text = 1
        End If
    End Sub

    ''' <summary>
    ''' Same parking of output 2's relay bars and labels at 1, without touching its stored on and
    ''' off fields.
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
    ''' Output 3 version of the parking step. The stored intHexRelay3 fields are left as they were.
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
    ''' Output 4 version. Its group is disabled, and its bars and labels are set to 1 while the
    ''' stored levels are kept.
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
    ''' Returns output 1 to relay mode. It re-enables the switching-point group and rebuilds both
    ''' bar positions from the stored levels by inverting the 100 minus Value rule, so a stored on
    ''' level of 70 puts the on bar at 30.
    ''' </summary>
    Private Sub rbOP1Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP1Relay.CheckedChanged
        If rbOP1Relay.Checked = True Then
            Try
                OP1RelaySwitchingPoints.Enabled = True
                ' A stored level that maps outside the bar's Minimum to Maximum range makes the
                ' Value assignment throw. The empty Catch then skips the remaining lines, leaving
                ' the later bar and the labels unchanged.
                vsbOP1RelayOnLevel.Value = 100 - intHexRelay1On
                vsbOP1RelayOffLevel.Value = 100 - intHexRelay1Off
                ' The labels show the stored levels directly, matching what the scroll handlers
                ' write.
                lblOP1RelayOnLevel.Text = intHexRelay1On
                lblOP1RelayOffLevel.Text = intHexRelay1Off
            Catch exc As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Output 2 relay-mode restore, using intHexRelay2On and intHexRelay2Off with the same
    ''' inversion and the same silent catch.
    ''' </summary>
    Private Sub rbOP2Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP2Relay.CheckedChanged
        If rbOP2Relay.Checked = True Then
            Try
                OP2RelaySwitchingPoints.Enabled = True
                vsbOP2RelayOnLevel.Value = 100 - intHexRelay2On
                vsbOP2RelayOffLevel.Value = 100 - intHexRelay2Off
                lblOP2RelayOnLevel.Text = intHexRelay2On
                lblOP2RelayOffLevel.Text = intHexRelay2Off
            Catch exc As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Output 3 relay-mode restore. An out-of-range stored level stops the update partway, as in
    ''' the output 1 handler.
    ''' </summary>
    Private Sub rbOP3Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP3Relay.CheckedChanged
        If rbOP3Relay.Checked = True Then
            Try
                OP3RelaySwitchingPoints.Enabled = True
                vsbOP3RelayOnLevel.Value = 100 - intHexRelay3On
                vsbOP3RelayOffLevel.Value = 100 - intHexRelay3Off
                lblOP3RelayOnLevel.Text = intHexRelay3On
                lblOP3RelayOffLevel.Text = intHexRelay3Off
            Catch exc As Exception
            End Try
        End If
    End Sub

#End Region 'Chan 1-4 Relay Subs


#Region "Scene Functions"

    ''' <summary>
    ''' Output 4 relay-mode restore, completing the four radio-button pairs that toggle the
    ''' switching-point groups.
    ''' </summary>
    Private Sub rbOP4Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP4Relay.CheckedChanged
        If rbOP4Relay.Checked = True Then
            Try
                OP4RelaySwitchingPoints.Enabled = True
                vsbOP4RelayOnLevel.Value = 100 - intHexRelay4On
                vsbOP4RelayOffLevel.Value = 100 - intHexRelay4Off
                lblOP4RelayOnLevel.Text = intHexRelay4On
                lblOP4RelayOffLevel.Text = intHexRelay4Off
            Catch exc As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the position of each of the 32 scene bars, eight scenes for each of four outputs,
    ''' into its label. Every scene scroll handler calls this, so all labels are refreshed together
    ''' whichever bar moved.
    ''' </summary>
    Private Sub Update_Light_Level_Labels()
        ' Labels show the raw bar value, not the hex string that the scroll handlers store.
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

#Region "Scene Options"
    ''' <summary>
    ''' Each scene handler refreshes the labels, then scales the bar's 0 to 100 value to a 0 to 255
    ''' byte and stores it as two hex digits. For example, a value of 20 gives 2.55 times 20, which
    ''' rounds to 51 and is stored as "33".
    ''' </summary>
    Private Sub hsbOP1Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            ' CInt rounds the Double to the nearest integer rather than truncating, so a bar at
            ' 100 yields 255 and not 254.
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene8.Value)
            ' X2 formats in uppercase hex padded to at least two digits, so 0 becomes "00" and 255
            ' becomes "FF".
            strChan1Scene8Level = intLevel.ToString("X2")
        Catch exc As Exception
            ' Any failure in the conversion leaves the stored level at "00" instead of a previous
            ' value.
            strChan1Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 7 handler, using the same scale-and-format steps as scene 8.
    ''' </summary>
    Private Sub hsbOP1Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene7.Value)
            strChan1Scene7Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene7Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 6 handler. The label refresh runs before the conversion, so labels update
    ''' even if the conversion falls back to "00".
    ''' </summary>
    Private Sub hsbOP1Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene6.Scroll

        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene6.Value)
            strChan1Scene6Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene6Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 5 handler, storing into strChan1Scene5Level.
    ''' </summary>
    Private Sub hsbOP1Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene5.Value)
            strChan1Scene5Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene5Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 4 handler, storing into strChan1Scene4Level.
    ''' </summary>
    Private Sub hsbOP1Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene4.Value)
            strChan1Scene4Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene4Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 3 handler, storing into strChan1Scene3Level.
    ''' </summary>
    Private Sub hsbOP1Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene3.Value)
            strChan1Scene3Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene3Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 2 handler, storing into strChan1Scene2Level.
    ''' </summary>
    Private Sub hsbOP1Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene2.Value)
            strChan1Scene2Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1 scene 1 handler. A bar at 0 stores "00", the same string the Catch falls back to.
    ''' </summary>
    Private Sub hsbOP1Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene1.Value)
            strChan1Scene1Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan1Scene1Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene handlers start here and write the strChan2 fields with the same 2.55 scaling.
    ''' </summary>
    Private Sub hsbOP2Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene8.Value)
            strChan2Scene8Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 7 handler.
    ''' </summary>
    Private Sub hsbOP2Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene7.Value)
            strChan2Scene7Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene7Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 6 handler.
    ''' </summary>
    Private Sub hsbOP2Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene6.Value)
            strChan2Scene6Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene6Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 5 handler.
    ''' </summary>
    Private Sub hsbOP2Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene5.Value)
            strChan2Scene5Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene5Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 4 handler.
    ''' </summary>
    Private Sub hsbOP2Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene4.Value)
            strChan2Scene4Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene4Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 3 handler.
    ''' </summary>
    Private Sub hsbOP2Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene3.Value)
            strChan2Scene3Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene3Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 1 handler. The scene 2 handler follows it, and the two are independent of
    ''' each other.
    ''' </summary>
    Private Sub hsbOP2Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene1.Value)
            strChan2Scene1Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene1Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 2 scene 2 handler.
    ''' </summary>
    Private Sub hsbOP2Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene2.Value)
            strChan2Scene2Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan2Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene handlers write the strChan3 fields, each converting its own bar and
    ''' refreshing all labels.
    ''' </summary>
    Private Sub hsbOP3Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene1.Value)
            strChan3Scene1Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene1Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 7 handler.
    ''' </summary>
    Private Sub hsbOP3Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene7.Value)
            strChan3Scene7Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene7Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 6 handler.
    ''' </summary>
    Private Sub hsbOP3Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene6.Value)
            strChan3Scene6Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene6Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 5 handler.
    ''' </summary>
    Private Sub hsbOP3Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene5.Value)
            strChan3Scene5Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene5Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 4 handler.
    ''' </summary>
    Private Sub hsbOP3Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene4.Value)
            strChan3Scene4Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene4Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 3 handler.
    ''' </summary>
    Private Sub hsbOP3Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene3.Value)
            strChan3Scene3Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene3Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 2 handler.
    ''' </summary>
    Private Sub hsbOP3Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene2.Value)
            strChan3Scene2Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 3 scene 8 handler. A full bar stores "FF" here, as traced in hsbOP1Scene8_Scroll.
    ''' </summary>
    Private Sub hsbOP3Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene8.Value)
            strChan3Scene8Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan3Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 4 scene 8 handler, writing strChan4Scene8Level with the same scaling and the same
    ''' "00" fallback.
    ''' </summary>
    Private Sub hsbOP4Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene8.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP4Scene8.Value)
            strChan4Scene8Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan4Scene8Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 4 scene 1 handler, writing strChan4Scene1Level.
    ''' </summary>
    Private Sub hsbOP4Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene1.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP4Scene1.Value)
            strChan4Scene1Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan4Scene1Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 4 scene 6 handler. Like every scene handler, it also refreshes all 32 labels through
    ''' Update_Light_Level_Labels before storing strChan4Scene6Level.
    ''' </summary>
    Private Sub hsbOP4Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene6.Scroll
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP4Scene6.Value)
            strChan4Scene6Level = intLevel.ToString("X2")
        Catch exc As Exception
            strChan4Scene6Level = "00"
        End Try
    End Sub
#End Region 'Assign values to variables

#End Region 'Update Scene Level Labels

End Class
