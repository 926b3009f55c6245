' Links the child controls of a relay configuration panel through event handlers so that editing
' one control updates others. A master tick box copies relay 1's running loss-of-data choices into
' relays 2 to 8. Relay 1's dim address can seed sequential addresses for the other relays. Two
' radio-button handlers switch the panel between a switching layout and a dimming layout by
' rebuilding the tab strip from stored tab pages. For each of eight outputs, the Scroll handlers
' compare a pair of ON and OFF scroll bars, the ValueChanged handlers echo each bar into its
' label, and four curtain tick boxes share one handler that enables or disables that curtain's
' timing fields.
Partial Public Class ControlPannel_02_07
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Acts as a one-shot copy. Relay 1's on, off and nothing ticks and its time selection are
    ''' pushed into relays 2 to 8, each target is disabled after its values are set, and the tick
    ''' box clears itself at the end.
    ''' </summary>
    Private Sub LossOfDataWhenRunningMatchOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossOfDataWhenRunningMatchOutput1.CheckedChanged
        If LossOfDataWhenRunningMatchOutput1.Checked Then
            Relay2RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay2RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay2RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            ' SelectedIndex is copied rather than the text. Every relay's time list must therefore
            ' hold the same items in the same order for the copy to pick the same entry.
            Relay2RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            ' The same four assignments and the disable repeat for relays 3 to 8. Only relay 1 is
            ' read, so its settings are the single source for the copy.
            Relay2RunningNoData.Enabled = False

            Relay3RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay3RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay3RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay3RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay3RunningNoData.Enabled = False

            Relay4RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay4RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay4RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay4RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay4RunningNoData.Enabled = False

            Relay5RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay5RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay5RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay5RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay5RunningNoData.Enabled = False

            Relay6RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay6RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay6RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay6RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay6RunningNoData.Enabled = False

            Relay7RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay7RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay7RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay7RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay7RunningNoData.Enabled = False

            Relay8RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay8RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay8RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay8RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay8RunningNoData.Enabled = False
        Else
            ' Reached when the box is unticked, including the nested call raised by the reset at
            ' the end of this handler. This leaves relays 2 to 8 editable again.
            Relay2RunningNoData.Enabled = True
            Relay3RunningNoData.Enabled = True
            Relay4RunningNoData.Enabled = True
            Relay5RunningNoData.Enabled = True
            Relay6RunningNoData.Enabled = True
            Relay7RunningNoData.Enabled = True
            Relay8RunningNoData.Enabled = True
        End If

        ' When the box was ticked, this assignment changes Checked and so raises CheckedChanged
        ' again. That nested call takes the Else branch, which re-enables relays 2 to 8, and then
        ' reaches this line with no change, so no further event fires. One tick therefore copies
        ' relay 1's settings, leaves the box unticked and leaves all relays enabled.
        LossOfDataWhenRunningMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Hooked only to the Load event of relay 1's startup control, yet it sets HideText on all
    ''' sixteen loss-of-data controls, startup and running for relays 1 to 8. The other fifteen rely
    ''' on that one control loading.
    ''' </summary>
    Private Sub Relay1StartupNoData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1StartupNoData.Load
        'These are part of the subtype/inherits of _3WayTickBox. 
        Relay1StartupNoData.HideText = True
        Relay2StartupNoData.HideText = True
        Relay3StartupNoData.HideText = True
        Relay4StartupNoData.HideText = True
        Relay5StartupNoData.HideText = True
        Relay6StartupNoData.HideText = True
        Relay7StartupNoData.HideText = True
        Relay8StartupNoData.HideText = True

        ' The running set includes relay 1, which the copy handler above uses as its source.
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
    ''' Only changes to relay 1's address propagate. Ticking AllRelaysUseSameBankAddress or editing
    ''' another relay does not recompute the sequence. Relays 2 to 8 get relay 1 plus 1 through plus
    ''' 7 the next time relay 1 changes while the box is ticked.
    ''' </summary>
    Private Sub Relay1DimAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1DimAddress.ValueChanged
        If AllRelaysUseSameBankAddress.Checked Then
            ' Each relay has its own Try, so a failure for one does not skip the ones after it. If
            ' an assignment throws, for example when the sum passes the control's upper limit,
            ' that relay takes 255 instead. With relay 1 at 250 and a limit of 255, relays 2 to 6
            ' get 251 to 255, while relays 7 and 8 would need 256 and 257, throw, and take 255.
            Try
                Relay2DimAddress.Value = Relay1DimAddress.Value + 1
            Catch ex As Exception
                ' The fallback assignment sits inside the Catch rather than a Try. If 255 is
                ' itself rejected, the exception leaves this handler and the remaining relays are
                ' not updated.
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
    ''' CheckedChanged also fires when the button is unchecked, and Checked is not tested here. This
    ''' layout is therefore applied on any change of this button's state. It shows the switching
    ''' controls, hides the dimming address group and leaves only the address and loss-of-data tabs.
    ''' </summary>
    Private Sub rbSwitching_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSwitching.CheckedChanged
        GroupBox2.Visible = True
        LCM_Address.Visible = True
        gbDimmingAddress.Visible = False

        ' The same tick box is relabelled for each mode. Relay1DimAddress_ValueChanged reads this
        ' box whichever caption it shows.
        AllRelaysUseSameBankAddress.Text = "Force all Relays to use same LCM Address"
        ' Any exception from reaching MisaNor's cmdNextUnit is swallowed, so the tab rebuild below
        ' still runs.
        Try
            MisaNor.cmdNextUnit.Visible = False
        Catch ex As Exception

        End Try

        ' Clearing removes the pages from the strip, while the TabStore_ references keep the page
        ' objects so they can be added back. Both mode handlers add the address page first, so it
        ' leads the strip in either mode.
        TabBox.TabPages.Clear()
        ' If an Add throws, the remaining pages in this block are skipped and the strip keeps only
        ' the pages added so far.
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_LossOfData)
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the switching handler and likewise runs on any change of this button's state. It
    ''' swaps the visible address controls and shows MisaNor's cmdNextUnit. It also restores all
    ''' four tabs, adding relay switching levels and curtain control.
    ''' </summary>
    Private Sub rbDimming_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDimming.CheckedChanged
        GroupBox2.Visible = False
        LCM_Address.Visible = False
        gbDimmingAddress.Visible = True

        ' In this mode the tick box turns on the sequential fill that runs when relay 1's dim
        ' address changes.
        AllRelaysUseSameBankAddress.Text = "Use sequential addressing"
        Try
            MisaNor.cmdNextUnit.Visible = True
        Catch ex As Exception

        End Try

        ' Pages are added back in the order address, loss of data, switching levels, curtain
        ' control, which fixes their tab order.
        TabBox.TabPages.Clear()
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_LossOfData)
            TabBox.TabPages.Add(TabStore_RelaySwitchingLevels)
            TabBox.TabPages.Add(TabStore_CurtainControl)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' ValueChanged also fires when a Scroll handler below moves this bar in code, so the label
    ''' follows those changes too. The Integer value is converted to text implicitly.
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
    ''' The OFF bars use the same echo. Outputs 1 to 8 follow one pattern, with each bar tied to its
    ''' own label.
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
    ''' Scroll is raised by user scrolling, not by assignments to Value in code. The ON and OFF
    ''' handlers therefore do not trigger each other when one moves the other bar.
    ''' </summary>
    Private Sub hsbOP1_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayON.Scroll
        ' When this comparison finds ON below OFF, OFF is pulled down to ON's value. If it sees ON
        ' at 30 and OFF at 40, OFF becomes 30. Outputs 2 to 8 repeat this with their own pair.
        If hsbOP1_RelayON.Value < hsbOP1_RelayOFF.Value Then
            hsbOP1_RelayOFF.Value = hsbOP1_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP2_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayON.Scroll
        If hsbOP2_RelayON.Value < hsbOP2_RelayOFF.Value Then
            hsbOP2_RelayOFF.Value = hsbOP2_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP3_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayON.Scroll
        If hsbOP3_RelayON.Value < hsbOP3_RelayOFF.Value Then
            hsbOP3_RelayOFF.Value = hsbOP3_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP4_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayON.Scroll
        If hsbOP4_RelayON.Value < hsbOP4_RelayOFF.Value Then
            hsbOP4_RelayOFF.Value = hsbOP4_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP5_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayON.Scroll
        If hsbOP5_RelayON.Value < hsbOP5_RelayOFF.Value Then
            hsbOP5_RelayOFF.Value = hsbOP5_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP6_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayON.Scroll
        If hsbOP6_RelayON.Value < hsbOP6_RelayOFF.Value Then
            hsbOP6_RelayOFF.Value = hsbOP6_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP7_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayON.Scroll
        If hsbOP7_RelayON.Value < hsbOP7_RelayOFF.Value Then
            hsbOP7_RelayOFF.Value = hsbOP7_RelayON.Value
        End If
    End Sub

    Private Sub hsbOP8_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayON.Scroll
        If hsbOP8_RelayON.Value < hsbOP8_RelayOFF.Value Then
            hsbOP8_RelayOFF.Value = hsbOP8_RelayON.Value
        End If
    End Sub



    ''' <summary>
    ''' The counterpart of the ON handlers: when OFF is found above ON, ON is pushed up to match. If
    ''' it sees OFF at 70 and ON at 50, ON becomes 70. Outputs 2 to 8 repeat this with their own
    ''' pair.
    ''' </summary>
    Private Sub hsbOP1_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayOFF.Scroll
        If hsbOP1_RelayOFF.Value > hsbOP1_RelayON.Value Then
            hsbOP1_RelayON.Value = hsbOP1_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP2_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayOFF.Scroll
        If hsbOP2_RelayOFF.Value > hsbOP2_RelayON.Value Then
            hsbOP2_RelayON.Value = hsbOP2_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP3_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayOFF.Scroll
        If hsbOP3_RelayOFF.Value > hsbOP3_RelayON.Value Then
            hsbOP3_RelayON.Value = hsbOP3_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP4_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayOFF.Scroll
        If hsbOP4_RelayOFF.Value > hsbOP4_RelayON.Value Then
            hsbOP4_RelayON.Value = hsbOP4_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP5_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayOFF.Scroll
        If hsbOP5_RelayOFF.Value > hsbOP5_RelayON.Value Then
            hsbOP5_RelayON.Value = hsbOP5_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP6_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayOFF.Scroll
        If hsbOP6_RelayOFF.Value > hsbOP6_RelayON.Value Then
            hsbOP6_RelayON.Value = hsbOP6_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP7_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayOFF.Scroll
        If hsbOP7_RelayOFF.Value > hsbOP7_RelayON.Value Then
            hsbOP7_RelayON.Value = hsbOP7_RelayOFF.Value
        End If
    End Sub

    Private Sub hsbOP8_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayOFF.Scroll
        If hsbOP8_RelayOFF.Value > hsbOP8_RelayON.Value Then
            hsbOP8_RelayON.Value = hsbOP8_RelayOFF.Value
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four curtain tick boxes and tells them apart by the control's Name
    ''' string. A check box renamed in the designer no longer matches any Case and is ignored.
    ''' Ticking a box enables its curtain's motor run and direction delay fields, and clearing it
    ''' disables them.
    ''' </summary>
    Private Sub chkSelectCurtainA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectCurtainD.CheckedChanged, chkSelectCurtainC.CheckedChanged, chkSelectCurtainB.CheckedChanged, chkSelectCurtainA.CheckedChanged
        ' The sender is the tick box whose state changed. It is cast so that its Name and Checked
        ' can be read.
        Dim chk As CheckBox = sender
        Select Case chk.Name
            Case "chkSelectCurtainA"
                If chk.Checked Then
                    nudMotorRunA.Enabled = True
                    nudDirectionDelayA.Enabled = True
                Else
                    nudMotorRunA.Enabled = False
                    nudDirectionDelayA.Enabled = False
                End If
            Case "chkSelectCurtainB"
                If chk.Checked Then
                    nudMotorRunB.Enabled = True
                    nudDirectionDelayB.Enabled = True
                Else
                    nudMotorRunB.Enabled = False
                    nudDirectionDelayB.Enabled = False
                End If

            Case "chkSelectCurtainC"
                If chk.Checked Then
                    nudMotorRunC.Enabled = True
                    nudDirectionDelayC.Enabled = True
                Else
                    nudMotorRunC.Enabled = False
                    nudDirectionDelayC.Enabled = False
                End If

            Case "chkSelectCurtainD"
                If chk.Checked Then
                    nudMotorRunD.Enabled = True
                    nudDirectionDelayD.Enabled = True
                Else
                    nudMotorRunD.Enabled = False
                    nudDirectionDelayD.Enabled = False
                End If
        End Select
    End Sub
End Class
