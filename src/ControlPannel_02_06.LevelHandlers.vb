' Event handlers for a user control that configures eight relays, each with startup and running
' no-data indicators, a dimming address and a pair of ON/OFF level scroll bars. Two radio buttons
' choose switching or dimming mode; each choice toggles group boxes and the next-unit button and
' rebuilds the tab strip with two or three pages. While the same-address box is checked, a change
' to relay 1's dimming address fills relays 2 to 8 with consecutive values. Each ON/OFF pair
' copies its value into a label on every change, and user scrolling keeps ON at or above OFF.
Partial Public Class ControlPannel_02_06
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Although it is wired only to relay 1's startup indicator, this handler sets HideText on all
    ''' sixteen indicators: eight startup and eight running. One load event therefore sets the flag
    ''' on every indicator.
    ''' </summary>
    Private Sub Relay1StartupNoData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1StartupNoData.Load
        Relay1StartupNoData.HideText = True
        Relay2StartupNoData.HideText = True
        Relay3StartupNoData.HideText = True
        Relay4StartupNoData.HideText = True
        Relay5StartupNoData.HideText = True
        Relay6StartupNoData.HideText = True
        Relay7StartupNoData.HideText = True
        Relay8StartupNoData.HideText = True
        Relay1RunningNoData.HideText = True
        Relay2RunningNoData.HideText = True
        Relay3RunningNoData.HideText = True
        Relay4RunningNoData.HideText = True
        Relay5RunningNoData.HideText = True
        Relay6RunningNoData.HideText = True
        Relay7RunningNoData.HideText = True
        Relay8RunningNoData.HideText = True
    End Sub

    ''' <summary>
    ''' Runs only on relay 1's ValueChanged and does nothing while the checkbox is clear. Relay n
    ''' receives relay 1's value plus n - 1. Each relay has its own Try, so one rejected value does
    ''' not stop the rest. If assigning the sum throws, for example because the control rejects a
    ''' value above its maximum, that relay gets 255 instead. Worked example: if relay 1 is 250 and
    ''' the control rejects 256, relays 2 to 6 get 251 to 255, and relays 7 and 8 fall back to 255.
    ''' </summary>
    Private Sub Relay1DimAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1DimAddress.ValueChanged
        If (AllRelaysUseSameBankAddress.Checked) Then
            Try
                Relay2DimAddress.Value = Relay1DimAddress.Value + 1
            Catch ex As Exception
                Relay2DimAddress.Value = 255
            End Try
            Try
                Relay3DimAddress.Value = Relay1DimAddress.Value + 2
            Catch ex As Exception
                Relay3DimAddress.Value = 255
            End Try
            Try
                Relay4DimAddress.Value = Relay1DimAddress.Value + 3
            Catch ex As Exception
                Relay4DimAddress.Value = 255
            End Try
            Try
                Relay5DimAddress.Value = Relay1DimAddress.Value + 4
            Catch ex As Exception
                Relay5DimAddress.Value = 255
            End Try
            Try
                Relay6DimAddress.Value = Relay1DimAddress.Value + 5
            Catch ex As Exception
                Relay6DimAddress.Value = 255
            End Try
            Try
                Relay7DimAddress.Value = Relay1DimAddress.Value + 6
            Catch ex As Exception
                Relay7DimAddress.Value = 255
            End Try
            Try
                Relay8DimAddress.Value = Relay1DimAddress.Value + 7
            Catch ex As Exception
                Relay8DimAddress.Value = 255
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Applies the switching layout whenever the event fires, because Checked is never tested, so
    ''' it also runs when this button is being cleared. The address group box is hidden and the
    ''' checkbox caption is reworded to match this mode.
    ''' </summary>
    Private Sub rbSwitching_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSwitching.CheckedChanged
        GroupBox2.Visible = True
        LCM_Address.Visible = True
        gbDimmingAddress.Visible = False
        AllRelaysUseSameBankAddress.Text = "Force all Relays to use same LCM Address"
        ' Any exception from reaching the next-unit button is swallowed, so the tab rebuild below
        ' still runs.
        Try
            MisaNor.cmdNextUnit.Visible = False
        Catch ex As Exception

        End Try
        ' The tab strip is emptied and rebuilt so pages from the other mode do not linger. The
        ' TabPage objects stay in their fields after Clear, which is why they can be added back.
        ' Switching mode shows only the address and loss-of-data pages.
        TabBox.TabPages.Clear()
        ' If an Add throws, the pages after it are skipped silently and the strip keeps whatever
        ' was added so far.
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_LossOfData)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the switching handler with every visibility flipped. It also shows the next-unit
    ''' button and offers sequential addressing, which drives the +1 to +7 fill in relay 1's address
    ''' handler. Like the switching handler, it never tests Checked.
    ''' </summary>
    Private Sub rbDimming_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDimming.CheckedChanged
        GroupBox2.Visible = False
        LCM_Address.Visible = False
        gbDimmingAddress.Visible = True
        AllRelaysUseSameBankAddress.Text = "Use sequential addressing"
        Try
            MisaNor.cmdNextUnit.Visible = True
        Catch ex As Exception

        End Try
        ' Dimming mode adds a third page for the relay switching levels, after the same two pages
        ' that switching mode uses.
        TabBox.TabPages.Clear()
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_LossOfData)
            TabBox.TabPages.Add(TabStore_RelaySwitchingLevels)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the bar's integer value into the label through an implicit conversion to text.
    ''' ValueChanged fires for user scrolling and for assignments made in code, so the label stays
    ''' current when a Scroll handler below moves this bar.
    ''' </summary>
    Private Sub hsbOP1_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP1_RelayON.ValueChanged
        lbOP1_RelayON.Text = hsbOP1_RelayON.Value
    End Sub
    Private Sub hsbOP2_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP2_RelayON.ValueChanged
        lbOP2_RelayON.Text = hsbOP2_RelayON.Value
    End Sub
    Private Sub hsbOP3_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP3_RelayON.ValueChanged
        lbOP3_RelayON.Text = hsbOP3_RelayON.Value
    End Sub
    Private Sub hsbOP4_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP4_RelayON.ValueChanged
        lbOP4_RelayON.Text = hsbOP4_RelayON.Value
    End Sub
    Private Sub hsbOP5_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP5_RelayON.ValueChanged
        lbOP5_RelayON.Text = hsbOP5_RelayON.Value
    End Sub
    Private Sub hsbOP6_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP6_RelayON.ValueChanged
        lbOP6_RelayON.Text = hsbOP6_RelayON.Value
    End Sub
    Private Sub hsbOP7_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP7_RelayON.ValueChanged
        lbOP7_RelayON.Text = hsbOP7_RelayON.Value
    End Sub
    Private Sub hsbOP8_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP8_RelayON.ValueChanged
        lbOP8_RelayON.Text = hsbOP8_RelayON.Value
    End Sub

    ''' <summary>
    ''' Same mirroring as the ON labels. The OFF label refreshes whenever an ON Scroll handler pulls
    ''' this bar down.
    ''' </summary>
    Private Sub hsbOP1_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP1_RelayOFF.ValueChanged
        lbOP1_RelayOFF.Text = hsbOP1_RelayOFF.Value
    End Sub
    Private Sub hsbOP2_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP2_RelayOFF.ValueChanged
        lbOP2_RelayOFF.Text = hsbOP2_RelayOFF.Value
    End Sub
    Private Sub hsbOP3_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP3_RelayOFF.ValueChanged
        lbOP3_RelayOFF.Text = hsbOP3_RelayOFF.Value
    End Sub
    Private Sub hsbOP4_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP4_RelayOFF.ValueChanged
        lbOP4_RelayOFF.Text = hsbOP4_RelayOFF.Value
    End Sub
    Private Sub hsbOP5_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP5_RelayOFF.ValueChanged
        lbOP5_RelayOFF.Text = hsbOP5_RelayOFF.Value
    End Sub
    Private Sub hsbOP6_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP6_RelayOFF.ValueChanged
        lbOP6_RelayOFF.Text = hsbOP6_RelayOFF.Value
    End Sub
    Private Sub hsbOP7_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP7_RelayOFF.ValueChanged
        lbOP7_RelayOFF.Text = hsbOP7_RelayOFF.Value
    End Sub
    Private Sub hsbOP8_RelayOFF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP8_RelayOFF.ValueChanged
        lbOP8_RelayOFF.Text = hsbOP8_RelayOFF.Value
    End Sub


    ''' <summary>
    ''' Keeps ON at or above OFF: if the user drags ON below OFF, OFF is lowered to match. Example:
    ''' OFF at 60 and ON dragged to 40 leaves both at 40. Scroll is raised only by user interaction,
    ''' so this assignment does not trigger the OFF bar's Scroll handler and the pair cannot bounce
    ''' back and forth.
    ''' </summary>
    Private Sub hsbOP1_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayON.Scroll
        If hsbOP1_RelayON.Value < hsbOP1_RelayOFF.Value Then hsbOP1_RelayOFF.Value = hsbOP1_RelayON.Value
    End Sub
    Private Sub hsbOP2_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayON.Scroll
        If hsbOP2_RelayON.Value < hsbOP2_RelayOFF.Value Then hsbOP2_RelayOFF.Value = hsbOP2_RelayON.Value
    End Sub
    Private Sub hsbOP3_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayON.Scroll
        If hsbOP3_RelayON.Value < hsbOP3_RelayOFF.Value Then hsbOP3_RelayOFF.Value = hsbOP3_RelayON.Value
    End Sub
    Private Sub hsbOP4_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayON.Scroll
        If hsbOP4_RelayON.Value < hsbOP4_RelayOFF.Value Then hsbOP4_RelayOFF.Value = hsbOP4_RelayON.Value
    End Sub
    Private Sub hsbOP5_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayON.Scroll
        If hsbOP5_RelayON.Value < hsbOP5_RelayOFF.Value Then hsbOP5_RelayOFF.Value = hsbOP5_RelayON.Value
    End Sub
    Private Sub hsbOP6_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayON.Scroll
        If hsbOP6_RelayON.Value < hsbOP6_RelayOFF.Value Then hsbOP6_RelayOFF.Value = hsbOP6_RelayON.Value
    End Sub
    Private Sub hsbOP7_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayON.Scroll
        If hsbOP7_RelayON.Value < hsbOP7_RelayOFF.Value Then hsbOP7_RelayOFF.Value = hsbOP7_RelayON.Value
    End Sub
    Private Sub hsbOP8_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayON.Scroll
        If hsbOP8_RelayON.Value < hsbOP8_RelayOFF.Value Then hsbOP8_RelayOFF.Value = hsbOP8_RelayON.Value
    End Sub

    ''' <summary>
    ''' Reverse of the ON rule: dragging OFF above ON raises ON to match. Example: ON at 30 and OFF
    ''' dragged to 70 leaves both at 70. The assignment raises only ValueChanged, which updates the
    ''' label.
    ''' </summary>
    Private Sub hsbOP1_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayOFF.Scroll
        If hsbOP1_RelayOFF.Value > hsbOP1_RelayON.Value Then hsbOP1_RelayON.Value = hsbOP1_RelayOFF.Value
    End Sub
    Private Sub hsbOP2_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayOFF.Scroll
        If hsbOP2_RelayOFF.Value > hsbOP2_RelayON.Value Then hsbOP2_RelayON.Value = hsbOP2_RelayOFF.Value
    End Sub
    Private Sub hsbOP3_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayOFF.Scroll
        If hsbOP3_RelayOFF.Value > hsbOP3_RelayON.Value Then hsbOP3_RelayON.Value = hsbOP3_RelayOFF.Value
    End Sub
    Private Sub hsbOP4_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayOFF.Scroll
        If hsbOP4_RelayOFF.Value > hsbOP4_RelayON.Value Then hsbOP4_RelayON.Value = hsbOP4_RelayOFF.Value
    End Sub
    Private Sub hsbOP5_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayOFF.Scroll
        If hsbOP5_RelayOFF.Value > hsbOP5_RelayON.Value Then hsbOP5_RelayON.Value = hsbOP5_RelayOFF.Value
    End Sub
    Private Sub hsbOP6_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayOFF.Scroll
        If hsbOP6_RelayOFF.Value > hsbOP6_RelayON.Value Then hsbOP6_RelayON.Value = hsbOP6_RelayOFF.Value
    End Sub
    Private Sub hsbOP7_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayOFF.Scroll
        If hsbOP7_RelayOFF.Value > hsbOP7_RelayON.Value Then hsbOP7_RelayON.Value = hsbOP7_RelayOFF.Value
    End Sub
    Private Sub hsbOP8_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayOFF.Scroll
        If hsbOP8_RelayOFF.Value > hsbOP8_RelayON.Value Then hsbOP8_RelayON.Value = hsbOP8_RelayOFF.Value
    End Sub

    Private Sub TabPage_Address_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage_Address.Click

    End Sub
End Class
