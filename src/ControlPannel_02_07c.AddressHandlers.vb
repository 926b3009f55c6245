' Keeps the per-relay settings of an eight-relay panel in step with relay 1, and switches the
' panel's layout between switching, dimming and DMX modes. When the shared-address box is checked,
' relays 2–8 are locked and take their bank addresses straight from relay 1, while their dimming
' and DMX addresses become relay 1's plus 1 to 7. The value-changed handlers for relay 1's bank
' and dimming addresses repeat that copy for as long as the box stays checked. The two
' loss-of-data boxes copy relay 1's startup or running settings to the other seven panels and then
' clear themselves. The three mode radio buttons show one address group and rebuild the tab set
' from stored pages, and four scroll bars echo their positions into labels.
Partial Class ControlPannel_02_07c
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs on every toggle of the shared-address box and handles three address families in turn:
    ''' bank, dimming, then DMX. Checking the box disables relays 2–8 in each family and fills them
    ''' from relay 1. Unchecking only re-enables them and leaves the copied values in place, so the
    ''' user edits from the derived addresses rather than from the earlier ones.
    ''' </summary>
    Private Sub AllRelaysUseSameBankAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllRelaysUseSameBankAddress.CheckedChanged
        If AllRelaysUseSameBankAddress.Checked Then
            Relay2BankAddress.Enabled = False
            Relay3BankAddress.Enabled = False
            Relay4BankAddress.Enabled = False
            Relay5BankAddress.Enabled = False
            Relay6BankAddress.Enabled = False
            Relay7BankAddress.Enabled = False
            Relay8BankAddress.Enabled = False

            ' Bank addresses are identical for all eight relays, unlike the dimming and DMX
            ' addresses below, which step up by one per relay.
            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        Else
            ' Relay 1 is included here although the Checked branch never disables it; setting
            ' Enabled on a control that is already enabled has no effect.
            Relay1BankAddress.Enabled = True
            Relay2BankAddress.Enabled = True
            Relay3BankAddress.Enabled = True
            Relay4BankAddress.Enabled = True
            Relay5BankAddress.Enabled = True
            Relay6BankAddress.Enabled = True
            Relay7BankAddress.Enabled = True
            Relay8BankAddress.Enabled = True

        End If

        If AllRelaysUseSameBankAddress.Checked Then
            Relay2DimAddress.Enabled = False
            Relay3DimAddress.Enabled = False
            Relay4DimAddress.Enabled = False
            Relay5DimAddress.Enabled = False
            Relay6DimAddress.Enabled = False
            Relay7DimAddress.Enabled = False
            Relay8DimAddress.Enabled = False

            ' Relay n gets relay 1's dimming address plus n−1; for example, relay 1 at 10 gives 11
            ' through 17 for relays 2 to 8. Each assignment has its own Try, so one failure does
            ' not stop the relays after it.
            Try
                Relay2DimAddress.Value = Relay1DimAddress.Value + 1
            Catch ex As Exception
                ' Reached when the assignment throws, such as when the sum falls outside the
                ' control's allowed range. For example, relay 1 at 250 gives 251 to 255 for relays
                ' 2–6, while relays 7 and 8 (256 and 257) fall back to 255 if the control rejects
                ' those sums.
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
        Else
            Relay2DimAddress.Enabled = True
            Relay3DimAddress.Enabled = True
            Relay4DimAddress.Enabled = True
            Relay5DimAddress.Enabled = True
            Relay6DimAddress.Enabled = True
            Relay7DimAddress.Enabled = True
            Relay8DimAddress.Enabled = True

        End If

        If AllRelaysUseSameBankAddress.Checked Then
            Relay_DMX_Address_2.Enabled = False
            Relay_DMX_Address_3.Enabled = False
            Relay_DMX_Address_4.Enabled = False
            Relay_DMX_Address_5.Enabled = False
            Relay_DMX_Address_6.Enabled = False
            Relay_DMX_Address_7.Enabled = False
            Relay_DMX_Address_8.Enabled = False

            ' Same stepping as the dimming block, with 512 as the fallback. For example, relay 1
            ' at 508 gives 509 to 512 for relays 2–5, and relays 6–8 (513 to 515) receive 512 if
            ' the control rejects their sums, which leaves several relays on the same address.
            Try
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
                Relay_DMX_Address_8.Value = Relay_DMX_Address_1.Value + 7
            Catch ex As Exception
                Relay_DMX_Address_8.Value = 512
            End Try
        Else
            ' As with the other two families, the derived DMX values remain after unchecking; only
            ' editability returns.
            Relay_DMX_Address_2.Enabled = True
            Relay_DMX_Address_3.Enabled = True
            Relay_DMX_Address_4.Enabled = True
            Relay_DMX_Address_5.Enabled = True
            Relay_DMX_Address_6.Enabled = True
            Relay_DMX_Address_7.Enabled = True
            Relay_DMX_Address_8.Enabled = True

        End If



    End Sub

    ''' <summary>
    ''' Keeps bank addresses 2–8 equal to relay 1 while the shared-address box is checked. Once the
    ''' box is cleared, edits to relay 1 no longer propagate. Dimming addresses follow relay 1
    ''' through their own handler further down.
    ''' </summary>
    Private Sub Relay1BankAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1BankAddress.ValueChanged
        If AllRelaysUseSameBankAddress.Checked Then
            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        End If
    End Sub

    ''' <summary>
    ''' Copies relay 1's startup loss-of-data choices, meaning the three check boxes and the time
    ''' selection, to relays 2–8 one panel at a time.
    ''' </summary>
    Private Sub LossOfDataAtStartupMatchOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossOfDataAtStartupMatchOutput1.CheckedChanged
        If LossOfDataAtStartupMatchOutput1.Checked Then

            ' Each panel's values are written before that panel is disabled, so a locked panel
            ' displays relay 1's settings.
            Relay2StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay2StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay2StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay2StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay2StartupNoData.Enabled = False

            Relay3StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay3StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay3StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay3StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay3StartupNoData.Enabled = False

            Relay4StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay4StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay4StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay4StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay4StartupNoData.Enabled = False

            Relay5StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay5StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay5StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay5StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay5StartupNoData.Enabled = False

            Relay6StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay6StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay6StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay6StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay6StartupNoData.Enabled = False

            Relay7StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay7StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay7StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay7StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay7StartupNoData.Enabled = False

            Relay8StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay8StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay8StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay8StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay8StartupNoData.Enabled = False
        Else
            ' This branch runs whenever the box becomes unchecked, including the re-entry caused
            ' by the reset at the end of this handler.
            Relay2StartupNoData.Enabled = True
            Relay3StartupNoData.Enabled = True
            Relay4StartupNoData.Enabled = True
            Relay5StartupNoData.Enabled = True
            Relay6StartupNoData.Enabled = True
            Relay7StartupNoData.Enabled = True
            Relay8StartupNoData.Enabled = True
        End If
        ' Clearing the box here raises CheckedChanged again, which runs the Else branch above. As
        ' a result, one check copies the settings and then finishes with relays 2–8 enabled and
        ' the box cleared, so the box behaves as a one-shot copy command rather than a lasting
        ' lock.
        LossOfDataAtStartupMatchOutput1.Checked = False

    End Sub

    ''' <summary>
    ''' Same one-shot copy as the startup handler, applied to the running loss-of-data panels. Relay
    ''' 1's values go to relays 2–8, and resetting the box at the end re-enters this handler through
    ''' the Else branch, which re-enables all seven panels.
    ''' </summary>
    Private Sub LossOfDataWhenRunningMatchOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossOfDataWhenRunningMatchOutput1.CheckedChanged
        If LossOfDataWhenRunningMatchOutput1.Checked Then

            ' For each panel, the three check boxes are copied first, then the time index, and
            ' only then is the panel disabled.
            Relay2RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay2RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay2RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay2RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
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
            Relay2RunningNoData.Enabled = True
            Relay3RunningNoData.Enabled = True
            Relay4RunningNoData.Enabled = True
            Relay5RunningNoData.Enabled = True
            Relay6RunningNoData.Enabled = True
            Relay7RunningNoData.Enabled = True
            Relay8RunningNoData.Enabled = True
        End If
        LossOfDataWhenRunningMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Runs when relay 1's startup panel raises Load, and sets HideText on all sixteen loss-of-data
    ''' panels (startup and running, relays 1–8) at once. The other fifteen are reached through
    ''' their fields, so they must already exist when this Load fires.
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
    ''' Repeats the dimming-address step of the shared-address handler. While the box is checked,
    ''' every change to relay 1 re-derives relays 2–8 as relay 1 plus 1 to 7, with 255 as the
    ''' fallback when an assignment throws. For example, changing relay 1 from 20 to 30 moves relays
    ''' 2–8 from 21–27 to 31–37.
    ''' </summary>
    Private Sub Relay1DimAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1DimAddress.ValueChanged
        If AllRelaysUseSameBankAddress.Checked Then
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
    ''' Switching mode shows the bank-address group and LCM_Address, hides the dimming and DMX
    ''' groups, and relabels the shared-address box. The handler does not test rbSwitching.Checked,
    ''' so it runs both when the button is selected and when it is cleared; the layout left on
    ''' screen comes from whichever mode handler runs last.
    ''' </summary>
    Private Sub rbSwitching_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSwitching.CheckedChanged
        GroupBox2.Visible = True
        LCM_Address.Visible = True
        gbDimmingAddress.Visible = False
        gb_DMXAddress.Visible = False
        AllRelaysUseSameBankAddress.Text = "Force all Relays to use same LCM Address"


        Try
            ' Any exception from hiding this button is swallowed, so the tab rebuild below still
            ' runs.
            MisaNor.cmdNextUnit.Visible = False
        Catch ex As Exception

        End Try
        ' The tab control is emptied and refilled from the TabStore_ pages, which remain held by
        ' their fields after removal; the order of the Add calls sets the tab order. Switching
        ' mode offers only the address and loss-of-data tabs.
        TabBox.TabPages.Clear()
        ' If an Add throws, the pages added before it stay and the remaining ones are skipped
        ' without notice.
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_LossOfData)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Dimming mode shows only the dimming-address group and relabels the shared-address box for
    ''' sequential addressing, which matches the relay 1 plus n−1 derivation used for dimming
    ''' addresses. Like the other mode handlers, it also runs when its button is cleared.
    ''' </summary>
    Private Sub rbDimming_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDimming.CheckedChanged
        GroupBox2.Visible = False
        LCM_Address.Visible = False
        gbDimmingAddress.Visible = True
        gb_DMXAddress.Visible = False
        AllRelaysUseSameBankAddress.Text = "Use sequential addressing"

        Try
            MisaNor.cmdNextUnit.Visible = False
        Catch ex As Exception

        End Try
        ' Dimming mode gets four tabs, the largest set of the three modes.
        TabBox.TabPages.Clear()
        Try
            TabBox.TabPages.Add(TabStore_Address) 'add relay addresses
            TabBox.TabPages.Add(TabStore_LossOfData) 'add loss of data tab
            TabBox.TabPages.Add(TabStore_RelaySwitchingLevels) 'add relay switching tab
            TabBox.TabPages.Add(TabStore_CurtainControl)
        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' DMX mode shows only the DMX-address group and gives the shared-address box the same
    ''' sequential-addressing label, which matches the relay 1 plus n−1 derivation of DMX addresses.
    ''' </summary>
    Private Sub rbDMX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDMX.CheckedChanged
        GroupBox2.Visible = False
        LCM_Address.Visible = False
        gbDimmingAddress.Visible = False
        gb_DMXAddress.Visible = True
        AllRelaysUseSameBankAddress.Text = "Use sequential addressing"

        Try
            MisaNor.cmdNextUnit.Visible = False
        Catch ex As Exception

        End Try


        ' DMX mode leaves out the loss-of-data page and keeps address, switching levels and
        ' curtain control, in that order; a failing Add is swallowed as in the other modes.
        TabBox.TabPages.Clear()
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_RelaySwitchingLevels)
            TabBox.TabPages.Add(TabStore_CurtainControl)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Echoes the scroll bar's position into its paired label on every change; outputs 2–4 below
    ''' use the same one-to-one pairing.
    ''' </summary>
    Private Sub hsbOP1_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP1_RelayON.ValueChanged
        ' The integer position is converted to text by the assignment, so a position of 128 shows
        ' as 128.
        lbOP1_RelayON.Text = hsbOP1_RelayON.Value
    End Sub

    ''' <summary>
    ''' Same echo for output 2's scroll bar and label.
    ''' </summary>
    Private Sub hsbOP2_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP2_RelayON.ValueChanged
        lbOP2_RelayON.Text = hsbOP2_RelayON.Value
    End Sub

    ''' <summary>
    ''' Same echo for output 3's scroll bar and label.
    ''' </summary>
    Private Sub hsbOP3_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP3_RelayON.ValueChanged
        lbOP3_RelayON.Text = hsbOP3_RelayON.Value
    End Sub

    ''' <summary>
    ''' Same echo for output 4's scroll bar and label.
    ''' </summary>
    Private Sub hsbOP4_RelayON_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hsbOP4_RelayON.ValueChanged
        lbOP4_RelayON.Text = hsbOP4_RelayON.Value
    End Sub


End Class
