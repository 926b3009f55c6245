' Keeps a relay control panel's per-output settings in step with output 1 and changes the panel's
' layout to match the chosen operating mode. The shared checkbox AllRelaysUseSameBankAddress
' drives three address groups at once: bank addresses are copied from output 1, while dim and DMX
' addresses are made sequential from output 1. The two loss-of-data checkboxes each copy output
' 1's on/off/nothing choice and time index to outputs 2–8. The three mode radio buttons show the
' matching address group box, relabel the shared checkbox, and rebuild TabBox from page fields
' kept in TabStore_*. The scrollbar handlers mirror each output's ON level into a label.
Partial Public Class ControlPannel_02_07a
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs on both check and uncheck, and applies all three address groups (bank, dim, DMX)
    ''' whatever mode is selected, so each group stays consistent when the user later switches
    ''' modes. Only outputs 2–8 are locked; output 1 stays editable because it is the source for the
    ''' others.
    ''' </summary>
    Private Sub AllRelaysUseSameBankAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllRelaysUseSameBankAddress.CheckedChanged
        If AllRelaysUseSameBankAddress.Checked = True Then
            Relay2BankAddress.Enabled = False
            Relay3BankAddress.Enabled = False
            Relay4BankAddress.Enabled = False
            Relay5BankAddress.Enabled = False
            Relay6BankAddress.Enabled = False
            Relay7BankAddress.Enabled = False
            Relay8BankAddress.Enabled = False
            ' Bank addresses are copied unchanged, so with output 1 at 3 every output ends at 3.
            ' Later edits to output 1 are carried over by Relay1BankAddress_ValueChanged.
            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        Else
            ' When unchecked, the bank boxes are re-enabled but keep their copied values until the
            ' user changes them.
            Relay1BankAddress.Enabled = True
            Relay2BankAddress.Enabled = True
            Relay3BankAddress.Enabled = True
            Relay4BankAddress.Enabled = True
            Relay5BankAddress.Enabled = True
            Relay6BankAddress.Enabled = True
            Relay7BankAddress.Enabled = True
            Relay8BankAddress.Enabled = True
        End If
        ' Dim addresses are sequential rather than copied: output n gets output 1's value plus
        ' n−1. Relay1DimAddress_ValueChanged repeats this arithmetic whenever output 1 changes, so
        ' both places must use the same offsets.
        If AllRelaysUseSameBankAddress.Checked = True Then
            Relay2DimAddress.Enabled = False
            Relay3DimAddress.Enabled = False
            Relay4DimAddress.Enabled = False
            Relay5DimAddress.Enabled = False
            Relay6DimAddress.Enabled = False
            Relay7DimAddress.Enabled = False
            Relay8DimAddress.Enabled = False

            ' Each offset is set in its own Try, so one failed assignment does not stop the
            ' remaining outputs. For example, with output 1 at 250, outputs 2–6 get 251–255; if
            ' the control rejects 256 and 257, outputs 7 and 8 fall back to 255.
            Try
                Relay2DimAddress.Value = Relay1DimAddress.Value + 1
            Catch ex As Exception
                ' 255 is the fallback for any exception from the assignment, so several outputs
                ' can end up sharing 255 near the top of the range.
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
        ' DMX addresses follow the same output-1-plus-offset rule as dim addresses, but fall back
        ' to 512 instead of 255.
        If AllRelaysUseSameBankAddress.Checked = True Then
            Relay_DMX_Address_2.Enabled = False
            Relay_DMX_Address_3.Enabled = False
            Relay_DMX_Address_4.Enabled = False
            Relay_DMX_Address_5.Enabled = False
            Relay_DMX_Address_6.Enabled = False
            Relay_DMX_Address_7.Enabled = False
            Relay_DMX_Address_8.Enabled = False

            ' Example: with output 1 at 508, outputs 2–5 get 509–512; if the control rejects 513
            ' to 515, outputs 6–8 are each set to 512.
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
            ' Unchecking only unlocks the DMX boxes; the sequential values stay in place as a
            ' starting point for manual editing.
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
    ''' Keeps bank addresses locked to output 1 while the shared checkbox is on. When it is off, the
    ''' other outputs are left alone and stay independent.
    ''' </summary>
    Private Sub Relay1BankAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1BankAddress.ValueChanged
        If AllRelaysUseSameBankAddress.Checked = True Then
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
    ''' Copies all four parts of output 1's startup loss-of-data choice (the three checkboxes and
    ''' the time index) into each of outputs 2–8, then disables those panels.
    ''' </summary>
    Private Sub LossOfDataAtStartupMatchOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossOfDataAtStartupMatchOutput1.CheckedChanged
        If LossOfDataAtStartupMatchOutput1.Checked = True Then
            Relay2StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay2StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay2StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            ' Copying SelectedIndex rather than the text assumes every ComboBox_Time panel lists
            ' the same items in the same order; an index of −1 (no selection) is copied as is.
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
            ' Reached both by a direct uncheck and by the self-reset below, so the panels end
            ' enabled either way.
            Relay2StartupNoData.Enabled = True
            Relay3StartupNoData.Enabled = True
            Relay4StartupNoData.Enabled = True
            Relay5StartupNoData.Enabled = True
            Relay6StartupNoData.Enabled = True
            Relay7StartupNoData.Enabled = True
            Relay8StartupNoData.Enabled = True
        End If
        ' Resetting the checkbox inside its own CheckedChanged handler raises the event again with
        ' Checked False, which runs the Else branch and re-enables outputs 2–8. The net effect of
        ' ticking the box is a one-time copy: the box clears itself, and the copied settings stay
        ' editable.
        LossOfDataAtStartupMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Same one-time copy as the startup handler, applied to the running loss-of-data panels. The
    ''' copy runs only if output 1's panel already holds the wanted values when the box is ticked.
    ''' </summary>
    Private Sub LossOfDataWhenRunningMatchOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossOfDataWhenRunningMatchOutput1.CheckedChanged
        If LossOfDataWhenRunningMatchOutput1.Checked = True Then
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
        ' As with the startup box, this reset re-raises CheckedChanged, runs the Else branch, and
        ' leaves the box unticked and outputs 2–8 enabled.
        LossOfDataWhenRunningMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Hooked to the Load event of output 1's startup panel only, yet it sets HideText on all
    ''' sixteen startup and running panels in one pass.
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
    ''' Repeats the sequential dim-address arithmetic from
    ''' AllRelaysUseSameBankAddress_CheckedChanged each time output 1 changes, using the same
    ''' offsets 1–7 and the same 255 fallback. It does not change the Enabled state; that is handled
    ''' only by the checkbox handler.
    ''' </summary>
    Private Sub Relay1DimAddress_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1DimAddress.ValueChanged
        If AllRelaysUseSameBankAddress.Checked = True Then
            ' Example: moving output 1 from 10 to 11 shifts outputs 2–8 from 11–17 to 12–18.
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
            ' Output 8 needs the largest offset, so it is the first to reach the fallback as
            ' output 1 rises: any output-1 value above 248 gives a sum over 255.
            Try
                Relay8DimAddress.Value = Relay1DimAddress.Value + 7
            Catch ex As Exception
                Relay8DimAddress.Value = 255
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Switching mode shows only the LCM address controls. The handler does not test Checked, so it
    ''' also runs when this button is cleared by another mode being chosen.
    ''' </summary>
    Private Sub rbSwitching_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSwitching.CheckedChanged
        GroupBox2.Visible = True
        LCM_Address.Visible = True
        gbDimmingAddress.Visible = False
        gbDMX_Address.Visible = False

        ' The same checkbox serves all three modes. Here it means "copy one LCM address", while
        ' the dim and DMX handlers give it the sequential-addressing caption.
        AllRelaysUseSameBankAddress.Text = "Force all Relays to use same LCM Address"

        ' Accessing the MisaNor form and its button may fail, for example while that form is
        ' unavailable. Any exception is swallowed so the layout change below still completes.
        Try
            My.Forms.MisaNor.cmdNextUnit.Visible = False
        Catch ex As Exception
        End Try

        ' Pages are removed and then re-added from the TabStore_* fields, which keep the page
        ' objects so each mode can rebuild its own tab set. The order of the Add calls sets the
        ' tab order shown.
        TabBox.TabPages.Clear()
        Try
            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_LossOfData)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Dimming mode shows the dim-address group and the widest tab set; the Next Unit button on
    ''' MisaNor is shown in this mode.
    ''' </summary>
    Private Sub rbDimming_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDimming.CheckedChanged
        GroupBox2.Visible = False
        LCM_Address.Visible = False
        gbDimmingAddress.Visible = True
        gbDMX_Address.Visible = False

        ' The caption changes to match the dim behaviour, where output n gets output 1 plus n−1
        ' instead of a copied value.
        AllRelaysUseSameBankAddress.Text = "Use sequential addressing"

        Try
            My.Forms.MisaNor.cmdNextUnit.Visible = True
        Catch ex As Exception
        End Try

        ' Dimming gets four pages, adding the switching-level and curtain-control pages to the two
        ' used in switching mode. If an Add throws, the pages added before it remain, and the rest
        ' are skipped.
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
    ''' DMX mode shows only the DMX address group. It shares the sequential caption and the visible
    ''' Next Unit button with dimming mode.
    ''' </summary>
    Private Sub rbDMX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDMX.CheckedChanged
        GroupBox2.Visible = False
        LCM_Address.Visible = False
        gbDimmingAddress.Visible = False
        gbDMX_Address.Visible = True

        AllRelaysUseSameBankAddress.Text = "Use sequential addressing"

        Try
            My.Forms.MisaNor.cmdNextUnit.Visible = True
        Catch ex As Exception
        End Try

        ' DMX mode has no loss-of-data page, so the StartupNoData and RunningNoData panels are not
        ' reachable while it is selected.
        TabBox.TabPages.Clear()
        Try

            TabBox.TabPages.Add(TabStore_Address)
            TabBox.TabPages.Add(TabStore_RelaySwitchingLevels)
        Catch ex As Exception
        End Try
    End Sub

#Region " Set OutPut Level "
    ''' <summary>
    ''' Echoes the scrollbar's ON level into its label; the integer Value is converted to text
    ''' implicitly. Each handler of this kind serves exactly one output, from OP1 to OP7.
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
#End Region

End Class
