' Keeps eight relay outputs' ON/OFF slider pairs, four curtain option groups and eight relay DMX
' addresses consistent on this user control. Each slider's ValueChanged handler copies its value
' into the label beside it. The Scroll handlers hold each output's OFF value at or below its ON
' value by moving the other slider, and that change then refreshes the other label through its own
' ValueChanged. A single checkbox handler enables each curtain's motor-run and direction-delay
' inputs. Changing the first relay address can number addresses two to eight in sequence from it.
Partial Public Class ControlPannel_02_07a
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' ValueChanged fires both when the user drags the slider and when code assigns Value, so this
    ''' label also updates when a Scroll handler below moves this slider. The Integer is turned into
    ''' text by implicit conversion.
    ''' </summary>
    Private Sub hsbOP8_RelayON_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP8_RelayON.ValueChanged
        Me.lbOP8_RelayON.Text = Me.hsbOP8_RelayON.Value

    End Sub

    ''' <summary>
    ''' Same label mirroring as the ON handler above, for the OFF sliders. It is what keeps an OFF
    ''' label correct after an ON Scroll handler has pulled the OFF slider down.
    ''' </summary>
    Private Sub hsbOP1_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP1_RelayOFF.ValueChanged
        Me.lbOP1_RelayOFF.Text = Me.hsbOP1_RelayOFF.Value
    End Sub

    Private Sub hsbOP2_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP2_RelayOFF.ValueChanged
        Me.lbOP2_RelayOFF.Text = Me.hsbOP2_RelayOFF.Value
    End Sub

    Private Sub hsbOP3_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP3_RelayOFF.ValueChanged
        Me.lbOP3_RelayOFF.Text = Me.hsbOP3_RelayOFF.Value
    End Sub

    Private Sub hsbOP4_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP4_RelayOFF.ValueChanged
        Me.lbOP4_RelayOFF.Text = Me.hsbOP4_RelayOFF.Value
    End Sub

    Private Sub hsbOP5_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP5_RelayOFF.ValueChanged
        Me.lbOP5_RelayOFF.Text = Me.hsbOP5_RelayOFF.Value
    End Sub

    Private Sub hsbOP6_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP6_RelayOFF.ValueChanged
        Me.lbOP6_RelayOFF.Text = Me.hsbOP6_RelayOFF.Value
    End Sub

    Private Sub hsbOP7_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP7_RelayOFF.ValueChanged
        Me.lbOP7_RelayOFF.Text = Me.hsbOP7_RelayOFF.Value
    End Sub

    Private Sub hsbOP8_RelayOFF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbOP8_RelayOFF.ValueChanged
        Me.lbOP8_RelayOFF.Text = Me.hsbOP8_RelayOFF.Value
    End Sub
    ''' <summary>
    ''' Holds the rule OFF &lt;= ON for output 1 after user interaction on the ON slider. For
    ''' example, with ON at 40 and OFF at 60, OFF is set to 40. It must not be raised back to 60. A
    ''' code assignment to Value raises ValueChanged but not Scroll, so setting OFF here never
    ''' re-enters the OFF Scroll handler.
    ''' </summary>
    Private Sub hsbOP1_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayON.Scroll
        If Me.hsbOP1_RelayON.Value < Me.hsbOP1_RelayOFF.Value Then Me.hsbOP1_RelayOFF.Value = Me.hsbOP1_RelayON.Value
    End Sub

    ''' <summary>
    ''' Same OFF &lt;= ON rule as output 1, for output 2. The handlers for outputs 3 to 8 below
    ''' repeat it with their own slider pairs.
    ''' </summary>
    Private Sub hsbOP2_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayON.Scroll
        If Me.hsbOP2_RelayON.Value < Me.hsbOP2_RelayOFF.Value Then Me.hsbOP2_RelayOFF.Value = Me.hsbOP2_RelayON.Value
    End Sub

    Private Sub hsbOP3_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayON.Scroll
        If Me.hsbOP3_RelayON.Value < Me.hsbOP3_RelayOFF.Value Then Me.hsbOP3_RelayOFF.Value = Me.hsbOP3_RelayON.Value
    End Sub

    Private Sub hsbOP4_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayON.Scroll
        If Me.hsbOP4_RelayON.Value < Me.hsbOP4_RelayOFF.Value Then Me.hsbOP4_RelayOFF.Value = Me.hsbOP4_RelayON.Value
    End Sub

    Private Sub hsbOP5_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayON.Scroll
        If Me.hsbOP5_RelayON.Value < Me.hsbOP5_RelayOFF.Value Then Me.hsbOP5_RelayOFF.Value = Me.hsbOP5_RelayON.Value
    End Sub

    Private Sub hsbOP6_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayON.Scroll
        If Me.hsbOP6_RelayON.Value < Me.hsbOP6_RelayOFF.Value Then Me.hsbOP6_RelayOFF.Value = Me.hsbOP6_RelayON.Value
    End Sub

    Private Sub hsbOP7_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayON.Scroll
        If Me.hsbOP7_RelayON.Value < Me.hsbOP7_RelayOFF.Value Then Me.hsbOP7_RelayOFF.Value = Me.hsbOP7_RelayON.Value
    End Sub

    Private Sub hsbOP8_RelayON_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayON.Scroll
        If Me.hsbOP8_RelayON.Value < Me.hsbOP8_RelayOFF.Value Then Me.hsbOP8_RelayOFF.Value = Me.hsbOP8_RelayON.Value
    End Sub


    ''' <summary>
    ''' Mirror of the ON rule, driven from the OFF slider. If OFF is moved above ON, ON is raised to
    ''' match. For example, OFF 70 with ON 50 sets ON to 70. Together with the ON handlers, neither
    ''' slider can leave the pair with OFF above ON through a scroll.
    ''' </summary>
    Private Sub hsbOP1_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP1_RelayOFF.Scroll
        If Me.hsbOP1_RelayOFF.Value > Me.hsbOP1_RelayON.Value Then Me.hsbOP1_RelayON.Value = Me.hsbOP1_RelayOFF.Value
    End Sub

    ''' <summary>
    ''' Same push-up rule for output 2. Outputs 3 to 8 repeat it below.
    ''' </summary>
    Private Sub hsbOP2_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP2_RelayOFF.Scroll
        If Me.hsbOP2_RelayOFF.Value > Me.hsbOP2_RelayON.Value Then Me.hsbOP2_RelayON.Value = Me.hsbOP2_RelayOFF.Value
    End Sub

    Private Sub hsbOP3_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP3_RelayOFF.Scroll
        If Me.hsbOP3_RelayOFF.Value > Me.hsbOP3_RelayON.Value Then Me.hsbOP3_RelayON.Value = Me.hsbOP3_RelayOFF.Value
    End Sub

    Private Sub hsbOP4_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4_RelayOFF.Scroll
        If Me.hsbOP4_RelayOFF.Value > Me.hsbOP4_RelayON.Value Then Me.hsbOP4_RelayON.Value = Me.hsbOP4_RelayOFF.Value
    End Sub

    Private Sub hsbOP5_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP5_RelayOFF.Scroll
        If Me.hsbOP5_RelayOFF.Value > Me.hsbOP5_RelayON.Value Then Me.hsbOP5_RelayON.Value = Me.hsbOP5_RelayOFF.Value
    End Sub

    Private Sub hsbOP6_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP6_RelayOFF.Scroll
        If Me.hsbOP6_RelayOFF.Value > Me.hsbOP6_RelayON.Value Then Me.hsbOP6_RelayON.Value = Me.hsbOP6_RelayOFF.Value
    End Sub

    Private Sub hsbOP7_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP7_RelayOFF.Scroll
        If Me.hsbOP7_RelayOFF.Value > Me.hsbOP7_RelayON.Value Then Me.hsbOP7_RelayON.Value = Me.hsbOP7_RelayOFF.Value
    End Sub

    Private Sub hsbOP8_RelayOFF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP8_RelayOFF.Scroll
        If Me.hsbOP8_RelayOFF.Value > Me.hsbOP8_RelayON.Value Then Me.hsbOP8_RelayON.Value = Me.hsbOP8_RelayOFF.Value
    End Sub

    ''' <summary>
    ''' One handler serves all four curtain checkboxes. It finds the curtain by the sender's Name,
    ''' so the Handles list and the Case strings must stay in step with the designer names.
    ''' </summary>
    Private Sub chkSelectCurtainA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectCurtainD.CheckedChanged, chkSelectCurtainC.CheckedChanged, chkSelectCurtainB.CheckedChanged, chkSelectCurtainA.CheckedChanged
        Dim thisCheckbox As CheckBox = DirectCast(sender, CheckBox)

        ' No Case Else exists, so a checkbox whose Name matches none of these strings changes
        ' nothing and raises no error.
        Select Case thisCheckbox.Name
            Case "chkSelectCurtainA"
                ' Checked enables both of this curtain's inputs and unchecked disables both, so
                ' the pair's Enabled state always follows the checkbox.
                If thisCheckbox.Checked Then
                    Me.nudMotorRunA.Enabled = True
                    Me.nudDirectionDelayA.Enabled = True
                Else
                    Me.nudMotorRunA.Enabled = False
                    Me.nudDirectionDelayA.Enabled = False
                End If
            Case "chkSelectCurtainB"
                If thisCheckbox.Checked Then
                    Me.nudMotorRunB.Enabled = True
                    Me.nudDirectionDelayB.Enabled = True
                Else
                    Me.nudMotorRunB.Enabled = False
                    Me.nudDirectionDelayB.Enabled = False
                End If
            Case "chkSelectCurtainC"
                If thisCheckbox.Checked Then
                    Me.nudMotorRunC.Enabled = True
                    Me.nudDirectionDelayC.Enabled = True
                Else
                    Me.nudMotorRunC.Enabled = False
                    Me.nudDirectionDelayC.Enabled = False
                End If
            Case "chkSelectCurtainD"
                If thisCheckbox.Checked Then
                    Me.nudMotorRunD.Enabled = True
                    Me.nudDirectionDelayD.Enabled = True
                Else
                    Me.nudMotorRunD.Enabled = False
                    Me.nudDirectionDelayD.Enabled = False
                End If
        End Select


    End Sub

    ''' <summary>
    ''' Runs only when address 1 changes. Ticking AllRelaysUseSameBankAddress later does not by
    ''' itself renumber the other addresses here. When the box is checked, relay n gets address 1
    ''' plus (n - 1), making the eight relays one consecutive block of DMX channels.
    ''' </summary>
    Private Sub Relay_DMX_Address_1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay_DMX_Address_1.ValueChanged
        ' Unchecked, addresses 2 to 8 are left as they are and can be set independently.
        If Me.AllRelaysUseSameBankAddress.Checked Then
            ' A NumericUpDown throws when Value is given a number outside its Minimum..Maximum.
            ' Each relay has its own Try, so one out-of-range address does not stop the later ones
            ' from being set.
            Try
                Me.Relay_DMX_Address_2.Value = Me.Relay_DMX_Address_1.Value + 1
            Catch ex As Exception
                ' Falls back to 512, the last channel of a DMX512 universe. For example, with
                ' address 1 at 508 and a maximum of 512, relays 2 to 5 get 509 to 512, and relays
                ' 6 to 8 (513 to 515) all land on 512.
                Me.Relay_DMX_Address_2.Value = 512
            End Try

            Try
                ' Offsets grow by one per relay, so the highest start that fits all eight is the
                ' maximum minus 7.
                Me.Relay_DMX_Address_3.Value = Me.Relay_DMX_Address_1.Value + 2
            Catch ex As Exception
                Me.Relay_DMX_Address_3.Value = 512
            End Try

            Try
                Me.Relay_DMX_Address_4.Value = Me.Relay_DMX_Address_1.Value + 3
            Catch ex As Exception
                Me.Relay_DMX_Address_4.Value = 512
            End Try

            Try
                Me.Relay_DMX_Address_5.Value = Me.Relay_DMX_Address_1.Value + 4
            Catch ex As Exception
                Me.Relay_DMX_Address_5.Value = 512
            End Try

            Try
                Me.Relay_DMX_Address_6.Value = Me.Relay_DMX_Address_1.Value + 5
            Catch ex As Exception
                Me.Relay_DMX_Address_6.Value = 512
            End Try

            Try
                Me.Relay_DMX_Address_7.Value = Me.Relay_DMX_Address_1.Value + 6
            Catch ex As Exception
                Me.Relay_DMX_Address_7.Value = 512
            End Try

            Try
                ' Relay 8 takes the largest offset, +7, so it is the first to overflow when
                ' address 1 is raised toward the top of the range.
                Me.Relay_DMX_Address_8.Value = Me.Relay_DMX_Address_1.Value + 7
            Catch ex As Exception
                Me.Relay_DMX_Address_8.Value = 512
            End Try
        End If

    End Sub
End Class
