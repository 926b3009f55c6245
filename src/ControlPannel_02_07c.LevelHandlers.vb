' Keeps the control panel's relay level scroll bars, curtain check boxes and relay DMX address
' spinners consistent with one another. Each relay output has an ON bar and an OFF bar. Their
' ValueChanged handlers copy the value into a matching label. Their Scroll handlers push the
' partner bar so that the OFF level stays at or below the ON level. Each curtain has a general
' check box and a DMX check box that mirror each other, and the general one also enables or
' disables that curtain's motor run and direction delay spinners. When AllRelaysUseSameBankAddress
' is ticked, changing relay 1's DMX address places relays 2 to 8 on the consecutive addresses
' after it.
Partial Public Class ControlPannel_02_07c
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shows the bar's position in its label, with Visual Basic's implicit conversion turning the
    ''' Integer Value into text. ValueChanged also fires when code sets Value, so the label follows
    ''' a level pushed by the Scroll handlers below as well as a user drag.
    ''' </summary>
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
    ''' The OFF labels are kept the same way, so an OFF level pulled down by an ON bar's Scroll
    ''' handler still shows its new number.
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
    ''' Scroll is raised only by user interaction, not when code assigns Value, so pushing the
    ''' partner bar here cannot bounce back through the RelayOFF Scroll handler. If ON is dragged
    ''' below OFF, OFF is pulled down to match: ON at 80 with OFF at 100 leaves both at 80.
    ''' </summary>
    Private Sub hsbOP1_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP1_RelayON.Value < hsbOP1_RelayOFF.Value Then hsbOP1_RelayOFF.Value = hsbOP1_RelayON.Value
    End Sub
    ''' <summary>
    ''' Outputs 2 to 8 repeat the same rule with their own bars, and each output's pair is
    ''' independent of the others.
    ''' </summary>
    Private Sub hsbOP2_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP2_RelayON.Value < hsbOP2_RelayOFF.Value Then hsbOP2_RelayOFF.Value = hsbOP2_RelayON.Value
    End Sub
    Private Sub hsbOP3_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP3_RelayON.Value < hsbOP3_RelayOFF.Value Then hsbOP3_RelayOFF.Value = hsbOP3_RelayON.Value
    End Sub
    Private Sub hsbOP4_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP4_RelayON.Value < hsbOP4_RelayOFF.Value Then hsbOP4_RelayOFF.Value = hsbOP4_RelayON.Value
    End Sub
    Private Sub hsbOP5_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP5_RelayON.Value < hsbOP5_RelayOFF.Value Then hsbOP5_RelayOFF.Value = hsbOP5_RelayON.Value
    End Sub
    Private Sub hsbOP6_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP6_RelayON.Value < hsbOP6_RelayOFF.Value Then hsbOP6_RelayOFF.Value = hsbOP6_RelayON.Value
    End Sub
    Private Sub hsbOP7_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP7_RelayON.Value < hsbOP7_RelayOFF.Value Then hsbOP7_RelayOFF.Value = hsbOP7_RelayON.Value
    End Sub
    Private Sub hsbOP8_RelayON_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayON.Scroll
        'Ensure that the ON value is high enough
        If hsbOP8_RelayON.Value < hsbOP8_RelayOFF.Value Then hsbOP8_RelayOFF.Value = hsbOP8_RelayON.Value
    End Sub

    ''' <summary>
    ''' This is the mirror of the ON rule: dragging OFF above ON raises ON to the same value. For
    ''' example, OFF at 120 with ON at 100 leaves both at 120, so whichever bar the user moves wins
    ''' and the other follows.
    ''' </summary>
    Private Sub hsbOP1_RelayOFF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayOFF.Scroll
        If hsbOP1_RelayOFF.Value > hsbOP1_RelayON.Value Then hsbOP1_RelayON.Value = hsbOP1_RelayOFF.Value
    End Sub
    ''' <summary>
    ''' Each pair is linked only by the control names written in the Handles clause and the body, so
    ''' a new output needs its own pair of Scroll handlers as well as its label handlers.
    ''' </summary>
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

    ''' <summary>
    ''' One handler serves all four curtain check boxes listed in Handles and picks the curtain by
    ''' the sender's Name. Renaming one of these check boxes without updating its Case string leaves
    ''' it matching no branch and doing nothing.
    ''' </summary>
    Private Sub chkSelectCurtainA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectCurtainA.CheckedChanged, chkSelectCurtainB.CheckedChanged, chkSelectCurtainC.CheckedChanged, chkSelectCurtainD.CheckedChanged
        ' CType throws InvalidCastException if the sender is not a CheckBox; every control in the
        ' Handles list is a curtain check box.
        Dim Temp_CheckBox As CheckBox = CType(sender, CheckBox)

        Select Case Temp_CheckBox.Name
            Case "chkSelectCurtainA"
                ' Checking a curtain enables its motor run and direction delay spinners and ticks
                ' its DMX check box, and unchecking does the reverse, so the spinners are editable
                ' only while the curtain is selected.
                If Temp_CheckBox.Checked Then
                    nudMotorRunA.Enabled = True
                    nudDirectionDelayA.Enabled = True
                    ' Setting the DMX box raises its CheckedChanged, which writes the same value
                    ' back here. CheckBox raises CheckedChanged only when the state actually
                    ' changes, so the exchange stops after one round.
                    chkSelectCurtain_DMX_A.Checked = True
                Else
                    nudMotorRunA.Enabled = False
                    nudDirectionDelayA.Enabled = False
                    chkSelectCurtain_DMX_A.Checked = False
                End If

            ' Curtains B, C and D repeat the A branch with their own letter-suffixed controls.
            Case "chkSelectCurtainB"
                If Temp_CheckBox.Checked Then
                    nudMotorRunB.Enabled = True
                    nudDirectionDelayB.Enabled = True
                    chkSelectCurtain_DMX_B.Checked = True
                Else
                    nudMotorRunB.Enabled = False
                    nudDirectionDelayB.Enabled = False
                    chkSelectCurtain_DMX_B.Checked = False
                End If

            Case "chkSelectCurtainC"
                If Temp_CheckBox.Checked Then
                    nudMotorRunC.Enabled = True
                    nudDirectionDelayC.Enabled = True
                    chkSelectCurtain_DMX_C.Checked = True
                Else
                    nudMotorRunC.Enabled = False
                    nudDirectionDelayC.Enabled = False
                    chkSelectCurtain_DMX_C.Checked = False
                End If

            Case "chkSelectCurtainD"
                If Temp_CheckBox.Checked Then
                    nudMotorRunD.Enabled = True
                    nudDirectionDelayD.Enabled = True
                    chkSelectCurtain_DMX_D.Checked = True
                Else
                    nudMotorRunD.Enabled = False
                    nudDirectionDelayD.Enabled = False
                    chkSelectCurtain_DMX_D.Checked = False
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Carries no Handles clause, so it runs only when attached with AddHandler or called directly.
    ''' Each relay from 2 to 8 gets its own Try, so one address that fails does not stop the others
    ''' from being set.
    ''' </summary>
    Private Sub Relay_DMX_Address_1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing is spread while the box is unticked, so the relays keep any addresses entered by
        ' hand.
        If AllRelaysUseSameBankAddress.Checked = True Then
            Try
                ' NumericUpDown throws ArgumentOutOfRangeException when Value is set outside
                ' Minimum to Maximum, and the Catch then puts this relay on 512. With a Maximum of
                ' 512 and relay 1 at 508, relays 2 to 5 get 509 to 512, while relays 6 to 8 throw
                ' and also land on 512.
                Relay_DMX_Address_2.Value = Relay_DMX_Address_1.Value + 1
            Catch ex As Exception
                Relay_DMX_Address_2.Value = 512
            End Try
            Try
                Relay_DMX_Address_3.Value = Relay_DMX_Address_1.Value + 2
            Catch ex As Exception
                Relay_DMX_Address_3.Value = 512
            End Try
            Try
                Relay_DMX_Address_4.Value = Relay_DMX_Address_1.Value + 3
            Catch ex As Exception
                Relay_DMX_Address_4.Value = 512
            End Try
            Try
                Relay_DMX_Address_5.Value = Relay_DMX_Address_1.Value + 4
            Catch ex As Exception
                Relay_DMX_Address_5.Value = 512
            End Try
            Try
                Relay_DMX_Address_6.Value = Relay_DMX_Address_1.Value + 5
            Catch ex As Exception
                Relay_DMX_Address_6.Value = 512
            End Try
            Try
                Relay_DMX_Address_7.Value = Relay_DMX_Address_1.Value + 6
            Catch ex As Exception
                Relay_DMX_Address_7.Value = 512
            End Try
            Try
                ' Relay 8 sits seven addresses above relay 1, which completes the run of eight
                ' consecutive channels.
                Relay_DMX_Address_8.Value = Relay_DMX_Address_1.Value + 7
            Catch ex As Exception
                Relay_DMX_Address_8.Value = 512
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Ticking the DMX-side box routes through chkSelectCurtainA's handler, so the spinners'
    ''' enabled state follows whichever of the two boxes the user clicks.
    ''' </summary>
    Private Sub chkSelectCurtain_DMX_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectCurtain_DMX_A.CheckedChanged
        chkSelectCurtainA.Checked = chkSelectCurtain_DMX_A.Checked
    End Sub
    ''' <summary>
    ''' Curtains B to D mirror the same way, and the loop between each pair ends because the second
    ''' assignment leaves the state unchanged.
    ''' </summary>
    Private Sub chkSelectCurtain_DMX_B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectCurtain_DMX_B.CheckedChanged
        chkSelectCurtainB.Checked = chkSelectCurtain_DMX_B.Checked
    End Sub
    Private Sub chkSelectCurtain_DMX_C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectCurtain_DMX_C.CheckedChanged
        chkSelectCurtainC.Checked = chkSelectCurtain_DMX_C.Checked
    End Sub
    Private Sub chkSelectCurtain_DMX_D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectCurtain_DMX_D.CheckedChanged
        chkSelectCurtainD.Checked = chkSelectCurtain_DMX_D.Checked
    End Sub

    ''' <summary>
    ''' Fires on every change to relay 1's address, whether typed, spun or set by code, and
    ''' recomputes relays 2 to 8 from it.
    ''' </summary>
    Private Sub Relay_DMX_Address_1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay_DMX_Address_1.ValueChanged
        If AllRelaysUseSameBankAddress.Checked = True Then
            ' CShort turns the Decimal Value into a 16-bit integer outside the Try and rounds any
            ' fractional part. Adding the Integer offsets then produces Integer sums.
            Dim Temp_Int16 As Int16 = CShort(Relay_DMX_Address_1.Value)
            ' One Try covers all seven writes, and setting a NumericUpDown Value outside its
            ' Minimum and Maximum throws. Each address is therefore capped at its control's
            ' Maximum, so every relay is updated even when relay 1 sits near the top of the range.
            Try
                ' Math.Min compares the Integer sum with the Decimal Maximum through its Decimal
                ' overload, so the result assigns straight to Value. With a Maximum of 512 and
                ' relay 1 at 510, relays 2 and 3 get 511 and 512, and relays 4 to 8 all get 512.
                Relay_DMX_Address_2.Value = Math.Min(Temp_Int16 + 1, Relay_DMX_Address_2.Maximum)
                Relay_DMX_Address_3.Value = Math.Min(Temp_Int16 + 2, Relay_DMX_Address_3.Maximum)
                Relay_DMX_Address_4.Value = Math.Min(Temp_Int16 + 3, Relay_DMX_Address_4.Maximum)
                Relay_DMX_Address_5.Value = Math.Min(Temp_Int16 + 4, Relay_DMX_Address_5.Maximum)
                Relay_DMX_Address_6.Value = Math.Min(Temp_Int16 + 5, Relay_DMX_Address_6.Maximum)
                Relay_DMX_Address_7.Value = Math.Min(Temp_Int16 + 6, Relay_DMX_Address_7.Maximum)
                ' Only the upper end is capped. A sum below a control's Minimum would still throw,
                ' and the empty Catch would then leave that relay and the ones after it unchanged.
                Relay_DMX_Address_8.Value = Math.Min(Temp_Int16 + 7, Relay_DMX_Address_8.Maximum)
            Catch ex As Exception
            End Try
        End If
    End Sub

End Class
