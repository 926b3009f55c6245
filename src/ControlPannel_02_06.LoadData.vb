' Fills a panel of eight relay settings from an array of hex byte strings and keeps the per-relay
' fields in step while the user edits them. LoadData checks a marker entry, then decodes fixed
' offsets into module type, bank addresses, startup output types, loss-of-data times and modes, on
' and off levels, and channel numbers. The AllRelaysUseSameBankAddress checkbox is the shared
' state that ties the handlers together: its handler and the relay 1 bank handler copy relay 1's
' values into relays 2 to 8 and lock their fields. SetupNextUnit lays a dimming setup over the
' defaults at a given channel, and two match checkboxes copy relay 1's loss-of-data choices to the
' other relays.
Partial Public Class ControlPannel_02_06
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns False and changes nothing when the entry at index 112 isn't AA; otherwise it writes
    ''' the fields and returns True. Each entry is read as a hex byte string, so Data must hold at
    ''' least 113 entries. A non-hex entry makes Convert.ToInt32 throw, and the fields written
    ''' before it keep their new values. Entries 56 to 63, 80 and 89 to 111 are not read.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        If Data(112) <> "AA" Then Return False

        ' *** Relay Module Type
        If Data(5) = "00" Then rbSwitching.Checked = True
        ' Any value other than 00 or 01 leaves both radio buttons as they were.
        If Data(5) = "01" Then
            rbDimming.Checked = True
            ' Switching data doesn't hide this button again here, so it stays visible after a
            ' dimming load.
            MisaNor.cmdNextUnit.Visible = True
        End If

        ' *** Relay 1 Bank Address
        Dim MinVal As Object, MaxVal As Object
        MinVal = Convert.ToInt32(Data(16), 16) - 1
        MaxVal = Relay2BankAddress.Maximum

        ' Bank addresses sit at the even indices 16 to 30 and are stored one higher than shown, so
        ' 0A gives 9 and 01 gives 0. If the checkbox is already ticked, setting relay 1 first
        ' fires Relay1BankAddress_ValueChanged, which copies it to relays 2 to 8; the next seven
        ' lines then overwrite those copies with each relay's own stored value.
        Relay1BankAddress.Value = Convert.ToInt32(Data(16), 16) - 1
        Relay2BankAddress.Value = Convert.ToInt32(Data(18), 16) - 1
        Relay3BankAddress.Value = Convert.ToInt32(Data(20), 16) - 1
        Relay4BankAddress.Value = Convert.ToInt32(Data(22), 16) - 1
        Relay5BankAddress.Value = Convert.ToInt32(Data(24), 16) - 1
        Relay6BankAddress.Value = Convert.ToInt32(Data(26), 16) - 1
        Relay7BankAddress.Value = Convert.ToInt32(Data(28), 16) - 1
        Relay8BankAddress.Value = Convert.ToInt32(Data(30), 16) - 1

        ' *** Output type on Startup (RemoteOn/Off or Direct Override)
        _8WayTickBox1.Status = Convert.ToInt32(Data(17), 16)
        ' Startup output types sit at the odd indices 17 to 31, each right after its relay's bank
        ' address, and pass on as the plain byte value, so 03 gives 3.
        _8WayTickBox2.Status = Convert.ToInt32(Data(19), 16)
        _8WayTickBox3.Status = Convert.ToInt32(Data(21), 16)
        _8WayTickBox4.Status = Convert.ToInt32(Data(23), 16)
        _8WayTickBox5.Status = Convert.ToInt32(Data(25), 16)
        _8WayTickBox6.Status = Convert.ToInt32(Data(27), 16)
        _8WayTickBox7.Status = Convert.ToInt32(Data(29), 16)
        _8WayTickBox8.Status = Convert.ToInt32(Data(31), 16)

        ' *** Option Selections: Loss of Data at Startup
        Relay1StartupNoData.SetGetTime = Convert.ToInt32(Data(32), 16)    ' (&H20)
        ' Startup loss-of-data times fill indices 32 to 39, relay 1 first, and each byte goes to
        ' SetGetTime unchanged.
        Relay2StartupNoData.SetGetTime = Convert.ToInt32(Data(33), 16)
        Relay3StartupNoData.SetGetTime = Convert.ToInt32(Data(34), 16)
        Relay4StartupNoData.SetGetTime = Convert.ToInt32(Data(35), 16)
        Relay5StartupNoData.SetGetTime = Convert.ToInt32(Data(36), 16)
        Relay6StartupNoData.SetGetTime = Convert.ToInt32(Data(37), 16)
        Relay7StartupNoData.SetGetTime = Convert.ToInt32(Data(38), 16)
        Relay8StartupNoData.SetGetTime = Convert.ToInt32(Data(39), 16)

        ' *** Option Selections: Loss of Data Whilst Running
        Relay1RunningNoData.SetGetTime = Convert.ToInt32(Data(40), 16)    ' (&H28)
        ' Running loss-of-data times follow at 40 to 47, in the same relay order and with no
        ' scaling.
        Relay2RunningNoData.SetGetTime = Convert.ToInt32(Data(41), 16)
        Relay3RunningNoData.SetGetTime = Convert.ToInt32(Data(42), 16)
        Relay4RunningNoData.SetGetTime = Convert.ToInt32(Data(43), 16)
        Relay5RunningNoData.SetGetTime = Convert.ToInt32(Data(44), 16)
        Relay6RunningNoData.SetGetTime = Convert.ToInt32(Data(45), 16)
        Relay7RunningNoData.SetGetTime = Convert.ToInt32(Data(46), 16)
        Relay8RunningNoData.SetGetTime = Convert.ToInt32(Data(47), 16)

        ' Each of indices 48 to 55 holds one relay's two-character mode pair: the first character
        ' is the startup mode, the second the running mode, with 0 meaning nothing, 1 on and 2
        ' off. For example 12 sets relay 1 to on at startup and off while running. Any other
        ' character sets no flag, and an entry shorter than two characters makes Substring throw.
        If Data(48).Substring(0, 1) = "0" Then Relay1StartupNoData.NothingStatus = True
        If Data(48).Substring(0, 1) = "1" Then Relay1StartupNoData.OnStatus = True
        If Data(48).Substring(0, 1) = "2" Then Relay1StartupNoData.OffStatus = True
        If Data(48).Substring(1, 1) = "0" Then Relay1RunningNoData.NothingStatus = True
        If Data(48).Substring(1, 1) = "1" Then Relay1RunningNoData.OnStatus = True
        If Data(48).Substring(1, 1) = "2" Then Relay1RunningNoData.OffStatus = True

        ' Relay 2's pair at index 49 uses the same layout.
        If Data(49).Substring(0, 1) = "0" Then Relay2StartupNoData.NothingStatus = True
        If Data(49).Substring(0, 1) = "1" Then Relay2StartupNoData.OnStatus = True
        If Data(49).Substring(0, 1) = "2" Then Relay2StartupNoData.OffStatus = True
        If Data(49).Substring(1, 1) = "0" Then Relay2RunningNoData.NothingStatus = True
        If Data(49).Substring(1, 1) = "1" Then Relay2RunningNoData.OnStatus = True
        If Data(49).Substring(1, 1) = "2" Then Relay2RunningNoData.OffStatus = True

        If Data(50).Substring(0, 1) = "0" Then Relay3StartupNoData.NothingStatus = True
        If Data(50).Substring(0, 1) = "1" Then Relay3StartupNoData.OnStatus = True
        If Data(50).Substring(0, 1) = "2" Then Relay3StartupNoData.OffStatus = True
        If Data(50).Substring(1, 1) = "0" Then Relay3RunningNoData.NothingStatus = True
        If Data(50).Substring(1, 1) = "1" Then Relay3RunningNoData.OnStatus = True
        If Data(50).Substring(1, 1) = "2" Then Relay3RunningNoData.OffStatus = True

        If Data(51).Substring(0, 1) = "0" Then Relay4StartupNoData.NothingStatus = True
        If Data(51).Substring(0, 1) = "1" Then Relay4StartupNoData.OnStatus = True
        If Data(51).Substring(0, 1) = "2" Then Relay4StartupNoData.OffStatus = True
        If Data(51).Substring(1, 1) = "0" Then Relay4RunningNoData.NothingStatus = True
        If Data(51).Substring(1, 1) = "1" Then Relay4RunningNoData.OnStatus = True
        If Data(51).Substring(1, 1) = "2" Then Relay4RunningNoData.OffStatus = True

        If Data(52).Substring(0, 1) = "0" Then Relay5StartupNoData.NothingStatus = True
        If Data(52).Substring(0, 1) = "1" Then Relay5StartupNoData.OnStatus = True
        If Data(52).Substring(0, 1) = "2" Then Relay5StartupNoData.OffStatus = True
        If Data(52).Substring(1, 1) = "0" Then Relay5RunningNoData.NothingStatus = True
        If Data(52).Substring(1, 1) = "1" Then Relay5RunningNoData.OnStatus = True
        If Data(52).Substring(1, 1) = "2" Then Relay5RunningNoData.OffStatus = True

        If Data(53).Substring(0, 1) = "0" Then Relay6StartupNoData.NothingStatus = True
        If Data(53).Substring(0, 1) = "1" Then Relay6StartupNoData.OnStatus = True
        If Data(53).Substring(0, 1) = "2" Then Relay6StartupNoData.OffStatus = True
        If Data(53).Substring(1, 1) = "0" Then Relay6RunningNoData.NothingStatus = True
        If Data(53).Substring(1, 1) = "1" Then Relay6RunningNoData.OnStatus = True
        If Data(53).Substring(1, 1) = "2" Then Relay6RunningNoData.OffStatus = True

        If Data(54).Substring(0, 1) = "0" Then Relay7StartupNoData.NothingStatus = True
        If Data(54).Substring(0, 1) = "1" Then Relay7StartupNoData.OnStatus = True
        If Data(54).Substring(0, 1) = "2" Then Relay7StartupNoData.OffStatus = True
        If Data(54).Substring(1, 1) = "0" Then Relay7RunningNoData.NothingStatus = True
        If Data(54).Substring(1, 1) = "1" Then Relay7RunningNoData.OnStatus = True
        If Data(54).Substring(1, 1) = "2" Then Relay7RunningNoData.OffStatus = True

        ' Relay 8's pair at index 55 is the last mode entry read.
        If Data(55).Substring(0, 1) = "0" Then Relay8StartupNoData.NothingStatus = True
        If Data(55).Substring(0, 1) = "1" Then Relay8StartupNoData.OnStatus = True
        If Data(55).Substring(0, 1) = "2" Then Relay8StartupNoData.OffStatus = True
        If Data(55).Substring(1, 1) = "0" Then Relay8RunningNoData.NothingStatus = True
        If Data(55).Substring(1, 1) = "1" Then Relay8RunningNoData.OnStatus = True
        If Data(55).Substring(1, 1) = "2" Then Relay8RunningNoData.OffStatus = True

        ' *** Operations Codes
        AllRelaysUseSameBankAddress.Checked = False
        ' The checkbox is cleared just above and ticked here only when all eight loaded bank
        ' addresses match, so its final state follows the data. Each change of Checked runs its
        ' CheckedChanged handler; ticking disables relays 2 to 8 and rewrites their channel
        ' numbers from relay 1, and those rewritten values are replaced by the channel numbers
        ' loaded at the end of this method.
        If Relay1BankAddress.Value = Relay2BankAddress.Value AndAlso _
           Relay2BankAddress.Value = Relay3BankAddress.Value AndAlso _
           Relay3BankAddress.Value = Relay4BankAddress.Value AndAlso _
           Relay4BankAddress.Value = Relay5BankAddress.Value AndAlso _
           Relay5BankAddress.Value = Relay6BankAddress.Value AndAlso _
           Relay6BankAddress.Value = Relay7BankAddress.Value AndAlso _
           Relay7BankAddress.Value = Relay8BankAddress.Value Then
            ' Once ticked, later edits to relay 1's bank address are carried to the other relays
            ' by Relay1BankAddress_ValueChanged.
            AllRelaysUseSameBankAddress.Checked = True
        End If

        ' *** Relay ON
        hsbOP1_RelayON.Value = Convert.ToInt32(Data(64), 16) * (100 / 256)
        ' On levels at indices 64 to 71 are scaled from a byte to a percentage by multiplying by
        ' 100/256, so 80 (128) gives 50 and FF (255) gives about 99.6.
        hsbOP2_RelayON.Value = Convert.ToInt32(Data(65), 16) * (100 / 256)
        hsbOP3_RelayON.Value = Convert.ToInt32(Data(66), 16) * (100 / 256)
        hsbOP4_RelayON.Value = Convert.ToInt32(Data(67), 16) * (100 / 256)
        hsbOP5_RelayON.Value = Convert.ToInt32(Data(68), 16) * (100 / 256)
        hsbOP6_RelayON.Value = Convert.ToInt32(Data(69), 16) * (100 / 256)
        hsbOP7_RelayON.Value = Convert.ToInt32(Data(70), 16) * (100 / 256)
        hsbOP8_RelayON.Value = Convert.ToInt32(Data(71), 16) * (100 / 256)

        ' *** Relay OFF
        hsbOP1_RelayOFF.Value = Convert.ToInt32(Data(72), 16) * (100 / 256)
        ' Off levels at 72 to 79 use the same scaling; 40 (64) gives 25.
        hsbOP2_RelayOFF.Value = Convert.ToInt32(Data(73), 16) * (100 / 256)
        hsbOP3_RelayOFF.Value = Convert.ToInt32(Data(74), 16) * (100 / 256)
        hsbOP4_RelayOFF.Value = Convert.ToInt32(Data(75), 16) * (100 / 256)
        hsbOP5_RelayOFF.Value = Convert.ToInt32(Data(76), 16) * (100 / 256)
        hsbOP6_RelayOFF.Value = Convert.ToInt32(Data(77), 16) * (100 / 256)
        hsbOP7_RelayOFF.Value = Convert.ToInt32(Data(78), 16) * (100 / 256)
        hsbOP8_RelayOFF.Value = Convert.ToInt32(Data(79), 16) * (100 / 256)

        ' Channel numbers come from indices 81 to 88 with no offset, so 0C gives 12. Loading them
        ' after the checkbox logic means the stored values win over anything the checkbox handler
        ' derived from relay 1.
        Relay1DimAddress.Value = Convert.ToInt32(Data(81), 16)
        Relay2DimAddress.Value = Convert.ToInt32(Data(82), 16)
        Relay3DimAddress.Value = Convert.ToInt32(Data(83), 16)
        Relay4DimAddress.Value = Convert.ToInt32(Data(84), 16)
        Relay5DimAddress.Value = Convert.ToInt32(Data(85), 16)
        Relay6DimAddress.Value = Convert.ToInt32(Data(86), 16)
        Relay7DimAddress.Value = Convert.ToInt32(Data(87), 16)
        Relay8DimAddress.Value = Convert.ToInt32(Data(88), 16)

        ' Reached only after every field has been written; bad input throws instead of returning
        ' False.
        Return True
    End Function

    ''' <summary>
    ''' Prepares the panel for the next dimming unit, whose first relay takes the given channel
    ''' number. SetFactoryDefaults runs first, and the three settings below are then laid over the
    ''' defaults.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        SetFactoryDefaults()
        '*** Relay Module Type
        rbDimming.Checked = True

        '*** Operations Codes
        AllRelaysUseSameBankAddress.Checked = True

        '*** Relay 1 Channel Number
        Relay1DimAddress.Value = intNextChannelNumber
    End Sub

    ''' <summary>
    ''' Ticking gives relays 2 to 8 relay 1's bank address and numbers their channels consecutively
    ''' after relay 1; clearing re-enables the fields but keeps their current values. It runs
    ''' whenever Checked changes, including the assignments in LoadData and SetupNextUnit.
    ''' </summary>
    Private Sub AllRelaysUseSameBankAddress_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllRelaysUseSameBankAddress.CheckedChanged
        ' *** Relay Bank Addresses
        If AllRelaysUseSameBankAddress.Checked = True Then
            ' Relay 1 stays editable; Relay1BankAddress_ValueChanged carries its later changes to
            ' the others.
            Relay2BankAddress.Enabled = False
            Relay3BankAddress.Enabled = False
            Relay4BankAddress.Enabled = False
            Relay5BankAddress.Enabled = False
            Relay6BankAddress.Enabled = False
            Relay7BankAddress.Enabled = False
            Relay8BankAddress.Enabled = False

            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        Else
            Relay1BankAddress.Enabled = True
            Relay2BankAddress.Enabled = True
            Relay3BankAddress.Enabled = True
            Relay4BankAddress.Enabled = True
            Relay5BankAddress.Enabled = True
            Relay6BankAddress.Enabled = True
            Relay7BankAddress.Enabled = True
            Relay8BankAddress.Enabled = True
        End If
        ' *** Relay Channel Numbers
        If AllRelaysUseSameBankAddress.Checked = True Then
            Relay2DimAddress.Enabled = False
            Relay3DimAddress.Enabled = False
            Relay4DimAddress.Enabled = False
            Relay5DimAddress.Enabled = False
            Relay6DimAddress.Enabled = False
            Relay7DimAddress.Enabled = False
            Relay8DimAddress.Enabled = False

            Try
                ' Relay n gets relay 1's channel plus n minus 1, so relay 1 at 10 gives 11 to 17.
                ' Each assignment has its own Try, so when one sum is rejected, for example past
                ' the control's maximum, that relay falls back to 255 and the relays after it are
                ' still set.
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

        Else
            ' Clearing unlocks the channel fields without restoring any earlier values.
            Relay2DimAddress.Enabled = True
            Relay3DimAddress.Enabled = True
            Relay4DimAddress.Enabled = True
            Relay5DimAddress.Enabled = True
            Relay6DimAddress.Enabled = True
            Relay7DimAddress.Enabled = True
            Relay8DimAddress.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps relays 2 to 8 equal to relay 1 while the box is ticked; with the box clear, each bank
    ''' address is independent.
    ''' </summary>
    Private Sub Relay1BankAddress_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay1BankAddress.ValueChanged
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
    ''' Copies relay 1's startup loss-of-data choices, meaning its on, off and nothing boxes and its
    ''' time selection, to relays 2 to 8 and disables them. The reset at the end clears the box,
    ''' which raises this handler again and takes the Else branch, so relays 2 to 8 end up enabled
    ''' and the box acts as a one-shot copy action.
    ''' </summary>
    Private Sub LossOfDataAtStartupMatchOutput1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LossOfDataAtStartupMatchOutput1.CheckedChanged
        If LossOfDataAtStartupMatchOutput1.Checked Then
            Relay2StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay2StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay2StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            ' The time is copied by position, so it names the same time only when every relay's
            ' list holds the same entries in the same order.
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
            Relay2StartupNoData.Enabled = True
            Relay3StartupNoData.Enabled = True
            Relay4StartupNoData.Enabled = True
            Relay5StartupNoData.Enabled = True
            Relay6StartupNoData.Enabled = True
            Relay7StartupNoData.Enabled = True
            Relay8StartupNoData.Enabled = True
        End If
        ' Runs on every pass; when the box is already clear, this assignment raises no further
        ' event, which stops the re-entry.
        LossOfDataAtStartupMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Same one-shot copy as the startup handler, applied to the running loss-of-data controls.
    ''' </summary>
    Private Sub LossOfDataWhenRunningMatchOutput1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LossOfDataWhenRunningMatchOutput1.CheckedChanged
        If LossOfDataWhenRunningMatchOutput1.Checked Then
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
        ' Clearing here re-enters this handler once through the Else branch, which re-enables
        ' relays 2 to 8.
        LossOfDataWhenRunningMatchOutput1.Checked = False
    End Sub

End Class
