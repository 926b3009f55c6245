' Keeps four outputs' relay switching-point scrollbars, their labels and the level fields shared
' across the partial class in step, and turns scene light-level scrollbars into two-digit hex
' strings. The vertical relay bars are inverted: each level is 100 minus the bar value. The on and
' off handlers pull the other bar along so that the off level never ends above the on level. Each
' output's radio buttons either disable the switching-point group and park its bars at 1, leaving
' the stored levels untouched, or re-enable the group and rebuild bars and labels from those
' stored levels. Each scene scroll handler first refreshes all scene labels through
' Update_Light_Level_Labels, then writes its own scaled hex level into a string field.
Partial Public Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The on level is stored inverted, so a bar value of 30 puts 70 into intHexRelay1On and the
    ''' label. Afterwards the off bar is checked so the off level cannot exceed the on level.
    ''' </summary>
    Private Sub vsbOP1RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOnLevel.Scroll
        intHexRelay1On = (100 - vsbOP1RelayOnLevel.Value)
        lblOP1RelayOnLevel.Text = intHexRelay1On
        ' A smaller off-bar value means a higher off level. For example, an on bar at 30 (level
        ' 70) with an off bar at 20 (level 80) moves the off bar to 30, and both levels become 70.
        If vsbOP1RelayOffLevel.Value < vsbOP1RelayOnLevel.Value Then
            ' Setting Value from code does not raise Scroll, so the off field and label are
            ' updated here directly rather than by vsbOP1RelayOffLevel_Scroll.
            vsbOP1RelayOffLevel.Value = vsbOP1RelayOnLevel.Value
            intHexRelay1Off = intHexRelay1On
            lblOP1RelayOffLevel.Text = intHexRelay1On
        End If
    End Sub
    ''' <summary>
    ''' Same inverted mapping and same clamp of the off bar as output 1, applied to output 2's bars,
    ''' label and fields.
    ''' </summary>
    Private Sub vsbOP2RelayOnLevel_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOnLevel.Scroll
        intHexRelay2On = (100 - vsbOP2RelayOnLevel.Value)
        lblOP2RelayOnLevel.Text = intHexRelay2On
        If vsbOP2RelayOffLevel.Value < vsbOP2RelayOnLevel.Value Then
            vsbOP2RelayOffLevel.Value = vsbOP2RelayOnLevel.Value
            intHexRelay2Off = intHexRelay2On
            lblOP2RelayOffLevel.Text = intHexRelay2On
        End If
    End Sub
    ''' <summary>
    ''' Output 3 version of the on-level handler: level is 100 minus the bar value, and the off bar
    ''' is dragged to match when it would give a higher level.
    ''' </summary>
    Private Sub vsbOP3RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOnLevel.Scroll
        intHexRelay3On = (100 - vsbOP3RelayOnLevel.Value)
        lblOP3RelayOnLevel.Text = intHexRelay3On
        If vsbOP3RelayOffLevel.Value < vsbOP3RelayOnLevel.Value Then
            vsbOP3RelayOffLevel.Value = vsbOP3RelayOnLevel.Value
            intHexRelay3Off = intHexRelay3On
            lblOP3RelayOffLevel.Text = intHexRelay3On
        End If
    End Sub
    ''' <summary>
    ''' Output 4 version of the on-level handler, with the same rule that the off level stays at or
    ''' below the on level.
    ''' </summary>
    Private Sub vsbOP4RelayOnLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOnLevel.Scroll
        intHexRelay4On = (100 - vsbOP4RelayOnLevel.Value)
        lblOP4RelayOnLevel.Text = intHexRelay4On
        If vsbOP4RelayOffLevel.Value < vsbOP4RelayOnLevel.Value Then
            vsbOP4RelayOffLevel.Value = vsbOP4RelayOnLevel.Value
            intHexRelay4Off = intHexRelay4On
            lblOP4RelayOffLevel.Text = intHexRelay4On
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the on handler: the off level is 100 minus the off bar value, and the on bar is
    ''' pulled down to it when the on level would otherwise be lower than the off level.
    ''' </summary>
    Private Sub vsbOP1RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP1RelayOffLevel.Scroll
        intHexRelay1Off = (100 - vsbOP1RelayOffLevel.Value)
        lblOP1RelayOffLevel.Text = intHexRelay1Off
        ' For example, an off bar at 50 (level 50) with an on bar at 60 (level 40) gives 60 > 50,
        ' so the on bar moves to 50 and both levels read 50. Equal values leave the on bar alone.
        If vsbOP1RelayOnLevel.Value > vsbOP1RelayOffLevel.Value Then
            vsbOP1RelayOnLevel.Value = vsbOP1RelayOffLevel.Value
            intHexRelay1On = intHexRelay1Off
            lblOP1RelayOnLevel.Text = intHexRelay1Off
        End If
    End Sub
    ''' <summary>
    ''' Output 2 off-level handler, keeping the on level at or above the off level the same way.
    ''' </summary>
    Private Sub vsbOP2RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP2RelayOffLevel.Scroll
        intHexRelay2Off = (100 - vsbOP2RelayOffLevel.Value)
        lblOP2RelayOffLevel.Text = intHexRelay2Off
        If vsbOP2RelayOnLevel.Value > vsbOP2RelayOffLevel.Value Then
            vsbOP2RelayOnLevel.Value = vsbOP2RelayOffLevel.Value
            intHexRelay2On = intHexRelay2Off
            lblOP2RelayOnLevel.Text = intHexRelay2Off
        End If
    End Sub
    ''' <summary>
    ''' Output 3 off-level handler, with the same inverted mapping and the same push of the on bar.
    ''' </summary>
    Private Sub vsbOP3RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP3RelayOffLevel.Scroll
        intHexRelay3Off = (100 - vsbOP3RelayOffLevel.Value)
        lblOP3RelayOffLevel.Text = intHexRelay3Off
        If vsbOP3RelayOnLevel.Value > vsbOP3RelayOffLevel.Value Then
            vsbOP3RelayOnLevel.Value = vsbOP3RelayOffLevel.Value
            intHexRelay3On = intHexRelay3Off
            lblOP3RelayOnLevel.Text = intHexRelay3Off
        End If
    End Sub
    ''' <summary>
    ''' Output 4 off-level handler. The bar moved by the user wins, and the other bar follows it.
    ''' </summary>
    Private Sub vsbOP4RelayOffLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbOP4RelayOffLevel.Scroll
        intHexRelay4Off = (100 - vsbOP4RelayOffLevel.Value)
        lblOP4RelayOffLevel.Text = intHexRelay4Off
        If vsbOP4RelayOnLevel.Value > vsbOP4RelayOffLevel.Value Then
            vsbOP4RelayOnLevel.Value = vsbOP4RelayOffLevel.Value
            intHexRelay4On = intHexRelay4Off
            lblOP4RelayOnLevel.Text = intHexRelay4Off
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so the If limits the work to the
    ''' button that has just become checked.
    ''' </summary>
    Private Sub rbOP11To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP11To10.CheckedChanged
        If rbOP11To10.Checked Then
            ' Disabling the group stops the user from moving either relay bar while this option is
            ' selected.
            OP1RelaySwitchingPoints.Enabled = False
            ' Both bars and both labels are set to 1, but intHexRelay1On and intHexRelay1Off are
            ' not touched, so rbOP1Relay can later restore the earlier switching points.
            vsbOP1RelayOffLevel.Value = 1
            vsbOP1RelayOnLevel.Value = 1
            ' Assigning an Integer to Text relies on Visual Basic's implicit conversion, so the
            ' label shows "1".
            lblOP1RelayOnLevel.Text = 1
            lblOP1RelayOffLevel.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Output 2 counterpart: it disables the group and parks both bars and labels at 1, leaving
    ''' intHexRelay2On and intHexRelay2Off as they were.
    ''' </summary>
    Private Sub rbOP21To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP21To10.CheckedChanged
        If rbOP21To10.Checked Then
            OP2RelaySwitchingPoints.Enabled = False
            vsbOP2RelayOffLevel.Value = 1
            vsbOP2RelayOnLevel.Value = 1
            lblOP2RelayOnLevel.Text = 1
            lblOP2RelayOffLevel.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Output 3 counterpart of the same parking step. The stored levels survive for rbOP3Relay.
    ''' </summary>
    Private Sub rbOP31To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP31To10.CheckedChanged
        If rbOP31To10.Checked Then
            OP3RelaySwitchingPoints.Enabled = False
            vsbOP3RelayOffLevel.Value = 1
            vsbOP3RelayOnLevel.Value = 1
            lblOP3RelayOnLevel.Text = 1
            lblOP3RelayOffLevel.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Output 4 counterpart. Only the checked transition does anything.
    ''' </summary>
    Private Sub rbOP41To10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP41To10.CheckedChanged
        If rbOP41To10.Checked Then
            OP4RelaySwitchingPoints.Enabled = False
            vsbOP4RelayOffLevel.Value = 1
            vsbOP4RelayOnLevel.Value = 1
            lblOP4RelayOnLevel.Text = 1
            lblOP4RelayOffLevel.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Re-enables the switching-point group and turns the stored levels back into bar positions
    ''' with the same 100-minus mapping. For example, a stored on level of 70 puts the bar at 30,
    ''' and the label shows 70.
    ''' </summary>
    Private Sub rbOP1Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP1Relay.CheckedChanged
        If rbOP1Relay.Checked Then
            ' Setting Value outside a bar's Minimum to Maximum range throws
            ' ArgumentOutOfRangeException. The empty Catch swallows it, and any assignments after
            ' the failing one in this block are skipped.
            Try
                ' The group is enabled before any value is restored, so it stays enabled even when
                ' a later step fails.
                OP1RelaySwitchingPoints.Enabled = True
                vsbOP1RelayOnLevel.Value = (100 - intHexRelay1On)
                vsbOP1RelayOffLevel.Value = (100 - intHexRelay1Off)
                lblOP1RelayOnLevel.Text = intHexRelay1On
                lblOP1RelayOffLevel.Text = intHexRelay1Off
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Output 2 restore: it enables the group and sets both bars to 100 minus the stored levels,
    ''' with the labels showing the stored levels themselves.
    ''' </summary>
    Private Sub rbOP2Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP2Relay.CheckedChanged
        If rbOP2Relay.Checked Then
            ' A failing assignment here leaves the remaining bars and labels of output 2 as they
            ' were, without any message.
            Try
                OP2RelaySwitchingPoints.Enabled = True
                vsbOP2RelayOnLevel.Value = (100 - intHexRelay2On)
                vsbOP2RelayOffLevel.Value = (100 - intHexRelay2Off)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                lblOP2RelayOffLevel.Text = intHexRelay2Off
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Output 3 restore, using intHexRelay3On and intHexRelay3Off in the same inverted way.
    ''' </summary>
    Private Sub rbOP3Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP3Relay.CheckedChanged
        If rbOP3Relay.Checked Then
            Try
                OP3RelaySwitchingPoints.Enabled = True
                vsbOP3RelayOnLevel.Value = (100 - intHexRelay3On)
                vsbOP3RelayOffLevel.Value = (100 - intHexRelay3Off)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                lblOP3RelayOffLevel.Text = intHexRelay3Off
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Output 4 restore. The order is the same: group, on bar, off bar, then the two labels.
    ''' </summary>
    Private Sub rbOP4Relay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOP4Relay.CheckedChanged
        If rbOP4Relay.Checked Then
            Try
                OP4RelaySwitchingPoints.Enabled = True
                vsbOP4RelayOnLevel.Value = (100 - intHexRelay4On)
                vsbOP4RelayOffLevel.Value = (100 - intHexRelay4Off)
                lblOP4RelayOnLevel.Text = intHexRelay4On
                lblOP4RelayOffLevel.Text = intHexRelay4Off
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Copies all 32 scene bar values, four outputs by eight scenes, straight into their labels as
    ''' plain numbers rather than the hex strings. Because each scene handler calls this, moving one
    ''' bar refreshes every label.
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
    ''' Refreshes the labels, then scales the bar value by 2.55 and keeps the result as hex. A value
    ''' of 100 gives 255 ("FF"), 20 gives 51 ("33"), and 1 gives 3 ("03").
    ''' </summary>
    Private Sub hsbOP1Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene8.Scroll
        Call Update_Light_Level_Labels()

        Try
            ' CInt rounds to the nearest integer, with exact halves going to the even one, rather
            ' than truncating.
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene8.Value))
            ' "X2" gives uppercase hex padded to at least two digits, so 4 scales to 10 and
            ' becomes "0A".
            strChan1Scene8Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            ' On any exception the stored level falls back to "00", the same string a bar value of
            ' 0 produces.
            strChan1Scene8Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Same conversion for output 1, scene 7. Only strChan1Scene7Level is written; the other scene
    ''' strings keep their values.
    ''' </summary>
    Private Sub hsbOP1Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene7.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene7.Value))
            strChan1Scene7Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene7Level = "00"
        End Try
    End Sub
    Private Sub hsbOP1Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene6.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene6.Value))
            strChan1Scene6Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene6Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 1, scene 5: the label refresh happens before the conversion, so labels update even if
    ''' the conversion fails.
    ''' </summary>
    Private Sub hsbOP1Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene5.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene5.Value))
            strChan1Scene5Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene5Level = "00"
        End Try
    End Sub
    Private Sub hsbOP1Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene4.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene4.Value))
            strChan1Scene4Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene4Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 1, scene 3. The stored string follows the bar only when Scroll fires, not when Value
    ''' is set from code.
    ''' </summary>
    Private Sub hsbOP1Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene3.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene3.Value))
            strChan1Scene3Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene3Level = "00"
        End Try
    End Sub
    Private Sub hsbOP1Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene2.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene2.Value))
            strChan1Scene2Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Output 1, scene 1. For example, a bar value of 40 gives 102 and is stored as "66".
    ''' </summary>
    Private Sub hsbOP1Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1Scene1.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP1Scene1.Value))
            strChan1Scene1Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan1Scene1Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 2 scene handlers write the strChan2 fields, with the same 2.55 scale and "00"
    ''' fallback.
    ''' </summary>
    Private Sub hsbOP2Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene8.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene8.Value))
            strChan2Scene8Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene8Level = "00"
        End Try
    End Sub
    Private Sub hsbOP2Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene7.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene7.Value))
            strChan2Scene7Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene7Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 2, scene 6: hex level into strChan2Scene6Level after all labels are refreshed.
    ''' </summary>
    Private Sub hsbOP2Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene6.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene6.Value))
            strChan2Scene6Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene6Level = "00"
        End Try
    End Sub
    Private Sub hsbOP2Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene5.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene5.Value))
            strChan2Scene5Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene5Level = "00"
        End Try
    End Sub
    Private Sub hsbOP2Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene4.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene4.Value))
            strChan2Scene4Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene4Level = "00"
        End Try
    End Sub
    Private Sub hsbOP2Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene3.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene3.Value))
            strChan2Scene3Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene3Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' The handlers are not in scene order; each is tied to its bar only by its Handles clause, so
    ''' the order here has no effect.
    ''' </summary>
    Private Sub hsbOP2Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene1.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene1.Value))
            strChan2Scene1Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene1Level = "00"
        End Try
    End Sub
    Private Sub hsbOP2Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2Scene2.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP2Scene2.Value))
            strChan2Scene2Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan2Scene2Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 3 handlers write the strChan3 fields in the same way, starting here with scene 1.
    ''' </summary>
    Private Sub hsbOP3Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene1.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene1.Value))
            strChan3Scene1Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene1Level = "00"
        End Try
    End Sub
    Private Sub hsbOP3Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene7.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene7.Value))
            strChan3Scene7Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene7Level = "00"
        End Try
    End Sub
    Private Sub hsbOP3Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene6.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene6.Value))
            strChan3Scene6Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene6Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 3, scene 5. The result lies from 00 to FF while the bar value stays between 0 and
    ''' 100.
    ''' </summary>
    Private Sub hsbOP3Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene5.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene5.Value))
            strChan3Scene5Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene5Level = "00"
        End Try
    End Sub
    Private Sub hsbOP3Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene4.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene4.Value))
            strChan3Scene4Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene4Level = "00"
        End Try
    End Sub
    Private Sub hsbOP3Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene3.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene3.Value))
            strChan3Scene3Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene3Level = "00"
        End Try
    End Sub
    Private Sub hsbOP3Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene2.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene2.Value))
            strChan3Scene2Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene2Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 3, scene 8: the last output 3 handler, with the same label refresh and hex
    ''' conversion.
    ''' </summary>
    Private Sub hsbOP3Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3Scene8.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP3Scene8.Value))
            strChan3Scene8Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan3Scene8Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 4 handlers write the strChan4 fields with the same scaling.
    ''' </summary>
    Private Sub hsbOP4Scene8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene8.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP4Scene8.Value))
            strChan4Scene8Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan4Scene8Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 4, scene 1: a bar value of 0 gives 0 and is stored as "00".
    ''' </summary>
    Private Sub hsbOP4Scene1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene1.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP4Scene1.Value))
            strChan4Scene1Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan4Scene1Level = "00"
        End Try
    End Sub
    ''' <summary>
    ''' Output 4, scene 6: it refreshes all labels, then stores the scaled hex level in
    ''' strChan4Scene6Level.
    ''' </summary>
    Private Sub hsbOP4Scene6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene6.Scroll
        Call Update_Light_Level_Labels()

        Try
            Dim intHexTemp As Integer = CInt(2.55 * (hsbOP4Scene6.Value))
            strChan4Scene6Level = intHexTemp.ToString("X2")
        Catch ex As Exception
            strChan4Scene6Level = "00"
        End Try
    End Sub
End Class
