Partial Public Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl

#Region "Private Subs"

#Region "Project Panel Functions"

    'This private sub sets the on level for relay output #1
    Private Sub vsbOP1RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOnLevel.Scroll

        ' The level is 100 minus the bar position, so the top of the bar is the highest level. For
        ' example, a bar Value of 30 stores an on level of 70.
        intHexRelay1On = 100 - vsbOP1RelayOnLevel.Value
        lblOP1RelayOnLevel.Text = intHexRelay1On

        'if the on level is set above the off level, set the off level to the on level
        If vsbOP1RelayOffLevel.Value < vsbOP1RelayOnLevel.Value Then
            ' A smaller bar Value means a higher level, so this branch runs when the off level
            ' would sit above the on level. Moving the off bar to the on bar keeps the off level
            ' at or below the on level.
            vsbOP1RelayOffLevel.Value = vsbOP1RelayOnLevel.Value
            intHexRelay1Off = intHexRelay1On
            ' Setting Value from code does not raise Scroll, so the off label is written here and
            ' shows the on level.
            lblOP1RelayOffLevel.Text = intHexRelay1On
        End If

    End Sub

    'This private sub sets the on level for relay output #2
    Private Sub vsbOP2RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOnLevel.Scroll

        ' Same inversion as output 1: bar Value 30 stores an on level of 70.
        intHexRelay2On = 100 - vsbOP2RelayOnLevel.Value
        lblOP2RelayOnLevel.Text = intHexRelay2On

        'if the on level is set above the off level, set the off level to the on level
        If vsbOP2RelayOffLevel.Value < vsbOP2RelayOnLevel.Value Then
            vsbOP2RelayOffLevel.Value = vsbOP2RelayOnLevel.Value
            intHexRelay2Off = intHexRelay2On
            lblOP2RelayOffLevel.Text = intHexRelay2On
        End If

    End Sub

    'This private sub sets the on level for relay output #3
    Private Sub vsbOP3RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOnLevel.Scroll

        ' Same inversion as output 1: bar Value 30 stores an on level of 70.
        intHexRelay3On = 100 - vsbOP3RelayOnLevel.Value
        lblOP3RelayOnLevel.Text = intHexRelay3On

        'if the on level is set above the off level, set the off level to the on level
        If vsbOP3RelayOffLevel.Value < vsbOP3RelayOnLevel.Value Then
            vsbOP3RelayOffLevel.Value = vsbOP3RelayOnLevel.Value
            intHexRelay3Off = intHexRelay3On
            lblOP3RelayOffLevel.Text = intHexRelay3On
        End If

    End Sub

    'This private sub sets the on level for relay output #4
    Private Sub vsbOP4RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOnLevel.Scroll

        ' Same inversion as output 1: bar Value 30 stores an on level of 70.
        intHexRelay4On = 100 - vsbOP4RelayOnLevel.Value
        lblOP4RelayOnLevel.Text = intHexRelay4On

        'if the on level is set above the off level, set the off level to the on level
        If vsbOP4RelayOffLevel.Value < vsbOP4RelayOnLevel.Value Then
            vsbOP4RelayOffLevel.Value = vsbOP4RelayOnLevel.Value
            intHexRelay4Off = intHexRelay4On
            lblOP4RelayOffLevel.Text = intHexRelay4On
        End If

    End Sub

    'This private sub sets the off level for relay output #1
    Private Sub vsbOP1RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOffLevel.Scroll

        ' The off bar uses the same inversion as the on bar, so bar Value 45 stores an off level
        ' of 55.
        intHexRelay1Off = 100 - vsbOP1RelayOffLevel.Value
        lblOP1RelayOffLevel.Text = intHexRelay1Off

        'if the off level is set below the on level, set the on level to the off level
        If vsbOP1RelayOnLevel.Value > vsbOP1RelayOffLevel.Value Then
            vsbOP1RelayOnLevel.Value = vsbOP1RelayOffLevel.Value
            intHexRelay1On = intHexRelay1Off
            ' Scroll is not raised for the on bar moved from code, so its label is written here
            ' and shows the off level.
            lblOP1RelayOnLevel.Text = intHexRelay1Off
        End If

    End Sub

    'This private sub sets the off level for relay output #2
    Private Sub vsbOP2RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOffLevel.Scroll

        ' Same inversion as output 1: bar Value 45 stores an off level of 55.
        intHexRelay2Off = 100 - vsbOP2RelayOffLevel.Value
        lblOP2RelayOffLevel.Text = intHexRelay2Off

        'if the off level is set below the on level, set the on level to the off level
        If vsbOP2RelayOnLevel.Value > vsbOP2RelayOffLevel.Value Then
            vsbOP2RelayOnLevel.Value = vsbOP2RelayOffLevel.Value
            intHexRelay2On = intHexRelay2Off
            lblOP2RelayOnLevel.Text = intHexRelay2Off
        End If

    End Sub

    'This private sub sets the off level for relay output #3
    Private Sub vsbOP3RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOffLevel.Scroll

        ' Same inversion as output 1: bar Value 45 stores an off level of 55.
        intHexRelay3Off = 100 - vsbOP3RelayOffLevel.Value
        lblOP3RelayOffLevel.Text = intHexRelay3Off

        'if the off level is set below the on level, set the on level to the off level
        If vsbOP3RelayOnLevel.Value > vsbOP3RelayOffLevel.Value Then
            vsbOP3RelayOnLevel.Value = vsbOP3RelayOffLevel.Value
            intHexRelay3On = intHexRelay3Off
            lblOP3RelayOnLevel.Text = intHexRelay3Off
        End If

    End Sub

    'This private sub sets the off level for relay output #4
    Private Sub vsbOP4RelayOffLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOffLevel.Scroll

        ' Same inversion as output 1: bar Value 45 stores an off level of 55.
        intHexRelay4Off = 100 - vsbOP4RelayOffLevel.Value
        lblOP4RelayOffLevel.Text = intHexRelay4Off

        'if the off level is set below the on level, set the on level to the off level
        If vsbOP4RelayOnLevel.Value > vsbOP4RelayOffLevel.Value Then
            vsbOP4RelayOnLevel.Value = vsbOP4RelayOffLevel.Value
            intHexRelay4On = intHexRelay4Off
            lblOP4RelayOnLevel.Text = intHexRelay4Off
        End If

    End Sub

    'This private sub reacts to Relay output type #1 1-10V being checked
    Private Sub rbOP11To10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP11To10.CheckedChanged

        ' CheckedChanged fires both when this button is set and when it is cleared, so only the
        ' newly checked state acts here.
        If rbOP11To10.Checked = True Then
            ' Disabling the group stops the thresholds from being moved while the output is in
            ' 1-10 V mode.
            OP1RelaySwitchingPoints.Enabled = False
            ' intHexRelay1On and intHexRelay1Off are not touched here, so choosing relay again
            ' brings the earlier thresholds back.
            vsbOP1RelayOffLevel.Value = 1
            vsbOP1RelayOnLevel.Value = 1
            lblOP1RelayOnLevel.Text = 1
            lblOP1RelayOffLevel.Text = 1
        End If

    End Sub

    'This private sub reacts to Relay output type #2 1-10V being checked
    Private Sub rbOP21To10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP21To10.CheckedChanged

        ' Acts only on the newly checked state. The stored output 2 thresholds are kept for a
        ' later switch back to relay.
        If rbOP21To10.Checked = True Then
            OP2RelaySwitchingPoints.Enabled = False
            vsbOP2RelayOffLevel.Value = 1
            vsbOP2RelayOnLevel.Value = 1
            lblOP2RelayOnLevel.Text = 1
            lblOP2RelayOffLevel.Text = 1
        End If

    End Sub

    'This private sub reacts to Relay output type #3 1-10V being checked
    Private Sub rbOP31To10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP31To10.CheckedChanged

        ' Acts only on the newly checked state. The stored output 3 thresholds are kept for a
        ' later switch back to relay.
        If rbOP31To10.Checked = True Then
            OP3RelaySwitchingPoints.Enabled = False
            vsbOP3RelayOffLevel.Value = 1
            vsbOP3RelayOnLevel.Value = 1
            lblOP3RelayOnLevel.Text = 1
            lblOP3RelayOffLevel.Text = 1
        End If

    End Sub

    'This private sub reacts to Relay output type #4 1-10V being checked
    Private Sub rbOP41To10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP41To10.CheckedChanged

        ' Acts only on the newly checked state. The stored output 4 thresholds are kept for a
        ' later switch back to relay.
        If rbOP41To10.Checked = True Then
            OP4RelaySwitchingPoints.Enabled = False
            vsbOP4RelayOffLevel.Value = 1
            vsbOP4RelayOnLevel.Value = 1
            lblOP4RelayOnLevel.Text = 1
            lblOP4RelayOffLevel.Text = 1
        End If

    End Sub

    'This private sub reacts to Relay output type #1 relay being checked
    Private Sub rbOP1Relay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1Relay.CheckedChanged

        ' Acts only when relay becomes checked. The bars are restored from the stored levels, not
        ' from their current positions.
        If rbOP1Relay.Checked = True Then
            ' Setting a bar Value outside its Minimum to Maximum range throws
            ' ArgumentOutOfRangeException. The empty Catch drops it, and the steps after the
            ' failing one do not run.
            Try
                OP1RelaySwitchingPoints.Enabled = True
                ' Undoes the 100 minus inversion used by the scroll handlers, so a stored level of
                ' 70 puts the bar at Value 30.
                vsbOP1RelayOnLevel.Value = 100 - intHexRelay1On
                ' The stored off level is put back as it is; if it had been pushed past the on
                ' level, that pushed value comes back unchanged.
                vsbOP1RelayOffLevel.Value = 100 - intHexRelay1Off
                lblOP1RelayOnLevel.Text = intHexRelay1On
                lblOP1RelayOffLevel.Text = intHexRelay1Off
            Catch ex As Exception

            End Try

        End If

    End Sub

    'This private sub reacts to Relay output type #2 relay being checked
    Private Sub rbOP2Relay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2Relay.CheckedChanged

        ' Restores output 2 from intHexRelay2On and intHexRelay2Off. A value outside the bar range
        ' ends the block early.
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

    'This private sub reacts to Relay output type #3 relay being checked
    Private Sub rbOP3Relay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3Relay.CheckedChanged

        ' Restores output 3 from intHexRelay3On and intHexRelay3Off. A value outside the bar range
        ' ends the block early.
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

    'This private sub reacts to Relay output type #4 relay being checked
    Private Sub rbOP4Relay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4Relay.CheckedChanged

        ' Restores output 4 from intHexRelay4On and intHexRelay4Off. A value outside the bar range
        ' ends the block early.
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

#End Region

#Region "Scene Functions"

#Region "Update Light Level Labels"

    ''' <summary>
    ''' Rewrites all 32 scene labels from their bars whenever any one bar scrolls. The labels show
    ''' the bar's percent, not the stored hex byte.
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
#End Region

    'This private sub determines the channel level for scene 8 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene8.Scroll
        ' The labels are refreshed before the conversion, so they update even if the conversion
        ' fails.
        Update_Light_Level_Labels()
        Try
            ' Scales a percent from 0 to 100 onto a byte from 0 to 255. CInt rounds to the nearest
            ' whole number, with halves going to the even one. For example, 4 gives 10.2, so 10,
            ' and 100 gives 255.
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene8.Value)
            ' X2 gives upper-case hex padded to at least two digits, so 10 becomes 0A and 255
            ' becomes FF. A bar value above 100 would give three digits: 101 gives 258, which is
            ' 102.
            strChan1Scene8Level = intLevel.ToString("X2")
        Catch ex As Exception
            ' Any failure stores 00, the zero level, instead of keeping the previous string.
            strChan1Scene8Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 7 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene7.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene7.Value)
            strChan1Scene7Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene7Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 6 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene6.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene6.Value)
            strChan1Scene6Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene6Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 5 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene5.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene5.Value)
            strChan1Scene5Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene5Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 4 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene4.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene4.Value)
            strChan1Scene4Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene4Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 3 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene3.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene3.Value)
            strChan1Scene3Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene3Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 2 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene2.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene2.Value)
            strChan1Scene2Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene2Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 1 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP1Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene1.Scroll
        ' Same scaling as scene 8: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP1Scene1.Value)
            strChan1Scene1Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan1Scene1Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 8 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene8.Scroll
        ' Output 2 uses the output 1 scaling, so a bar at 4 stores 0A and a bar at 100 stores FF.
        Update_Light_Level_Labels()
        Try
            ' The result is written to the output 2 string, and the Catch falls back to 00.
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene8.Value)
            strChan2Scene8Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene8Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 7 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene7.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene7.Value)
            strChan2Scene7Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene7Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 6 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene6.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene6.Value)
            strChan2Scene6Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene6Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 5 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene5.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene5.Value)
            strChan2Scene5Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene5Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 4 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene4.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene4.Value)
            strChan2Scene4Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene4Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 3 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene3.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene3.Value)
            strChan2Scene3Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene3Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 1 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene1.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene1.Value)
            strChan2Scene1Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene1Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 2 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP2Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene2.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP2Scene2.Value)
            strChan2Scene2Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan2Scene2Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 1 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene1.Scroll
        ' Output 3 uses the output 1 scaling, so a bar at 4 stores 0A and a bar at 100 stores FF.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene1.Value)
            strChan3Scene1Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene1Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 7 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene7.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene7.Value)
            strChan3Scene7Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene7Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 6 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene6.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene6.Value)
            strChan3Scene6Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene6Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 5 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene5.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene5.Value)
            strChan3Scene5Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene5Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 4 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene4.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene4.Value)
            strChan3Scene4Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene4Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 3 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene3.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene3.Value)
            strChan3Scene3Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene3Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 2 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene2.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene2.Value)
            strChan3Scene2Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene2Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 8 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP3Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene8.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP3Scene8.Value)
            strChan3Scene8Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan3Scene8Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 8 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP4Scene8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene8.Scroll
        ' Output 4 uses the output 1 scaling, so a bar at 4 stores 0A and a bar at 100 stores FF.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP4Scene8.Value)
            strChan4Scene8Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan4Scene8Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 1 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP4Scene1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene1.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP4Scene1.Value)
            strChan4Scene1Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan4Scene1Level = "00"
        End Try
    End Sub

    'This private sub determines the channel level for scene 6 based off of the trackbar
    'value, then checks to see if the Hex value has two characters, if only one character is available
    'then it appends "0" to the beginning of the string, and finally sets the label to show the percent value
    Private Sub hsbOP4Scene6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene6.Scroll
        ' Same scaling as output 1: percent times 2.55, rounded, then two-digit hex.
        Update_Light_Level_Labels()
        Try
            Dim intLevel As Integer = CInt(2.55 * hsbOP4Scene6.Value)
            strChan4Scene6Level = intLevel.ToString("X2")
        Catch ex As Exception
            strChan4Scene6Level = "00"
        End Try
    End Sub

#End Region

#End Region

End Class
