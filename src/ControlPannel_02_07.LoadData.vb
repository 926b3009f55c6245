' Copies a unit's configuration, given as an array of two-character hex strings, into the controls
' of this panel, and keeps linked controls in step while the user edits. LoadData first checks a
' type byte, then fills mode, per-relay bank addresses, status boxes, no-data actions and times,
' on/off levels, dim addresses and motor settings, in that order. The AllRelaysUseSameBankAddress
' checkbox is shared state: its CheckedChanged handler and Relay1BankAddress_ValueChanged copy
' relay 1's values into relays 2 to 8. LoadData and SetupNextUnit both set that checkbox, so its
' handler runs in the middle of their own assignments.
Partial Public Class ControlPannel_02_07
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns False without touching any control when the type byte is wrong, otherwise True. Data
    ''' must hold at least 113 entries. Each Convert.ToInt32(..., 16) throws FormatException on a
    ''' non-hex entry, which stops the load with only the earlier controls updated.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        Dim s As String
        Dim intDatumA
        Dim intDatumMaximumBankAddress
        Dim intDatum2 As Integer
        Dim strMotorDriveString As String
        Dim intMotorDriveSpeedA As Integer
        Dim intMotorDriveSpeedB As Integer
        Dim intMotorDriveSpeedC As Integer
        Dim intMotorDriveSpeedD As Integer
        Dim strDirectionDelayA As String
        Dim strDirectionDelayB As String
        Dim strDirectionDelayC As String
        Dim strDirectionDelayD As String


        '
        'are we the right type of unit
        If Data(112) <> "AA" Then
            Return False
        End If

        ' Only "00" and "01" select a mode; any other value leaves both radio buttons as they
        ' were.
        If Data(5) = "00" Then rbSwitching.Checked = True
        If Data(5) = "01" Then
            rbDimming.Checked = True
            MisaNor.cmdNextUnit.Visible = True
        End If

        '
        'if we have on VLC then everything should be the same
        'apart from "unit number which is the starting point 
        'for everything else, followed by output 1 actions
        '
        intDatumA = Convert.ToInt32(Data(16), 16) - 1     'high byte destination address MSB
        intDatumMaximumBankAddress = Relay2BankAddress.Maximum


        ' Bank addresses come from the even entries 16 to 30 and are stored one higher than shown,
        ' so "05" gives 4. While AllRelaysUseSameBankAddress is still checked from an earlier
        ' load, setting relay 1 fires Relay1BankAddress_ValueChanged and copies into relays 2 to
        ' 8. The next lines then overwrite those copies with their own bytes.
        Relay1BankAddress.Value = Convert.ToInt32(Data(16), 16) - 1     'high byte destination address MSB
        Relay2BankAddress.Value = Convert.ToInt32(Data(18), 16) - 1     'high byte destination address MSB
        Relay3BankAddress.Value = Convert.ToInt32(Data(20), 16) - 1     'high byte destination address MSB
        Relay4BankAddress.Value = Convert.ToInt32(Data(22), 16) - 1     'high byte destination address MSB
        Relay5BankAddress.Value = Convert.ToInt32(Data(24), 16) - 1     'high byte destination address MSB
        Relay6BankAddress.Value = Convert.ToInt32(Data(26), 16) - 1     'high byte destination address MSB
        Relay7BankAddress.Value = Convert.ToInt32(Data(28), 16) - 1     'high byte destination address MSB
        Relay8BankAddress.Value = Convert.ToInt32(Data(30), 16) - 1     'high byte destination address MSB

        ' Each status box takes the odd entry that follows its relay's bank byte, so relay 1 pairs
        ' entries 16 and 17.
        _8WayTickBox1.Status = Convert.ToInt32(Data(17), 16)
        _8WayTickBox2.Status = Convert.ToInt32(Data(19), 16)
        _8WayTickBox3.Status = Convert.ToInt32(Data(21), 16)
        _8WayTickBox4.Status = Convert.ToInt32(Data(23), 16)
        _8WayTickBox5.Status = Convert.ToInt32(Data(25), 16)
        _8WayTickBox6.Status = Convert.ToInt32(Data(27), 16)
        _8WayTickBox7.Status = Convert.ToInt32(Data(29), 16)
        _8WayTickBox8.Status = Convert.ToInt32(Data(31), 16)

        '
        'Relays - lost communication
        Relay1StartupNoData.SetGetTime = Convert.ToInt32(Data(32), 16)
        ' Entries 32 to 39 are the startup times for relays 1 to 8, and entries 40 to 47 are the
        ' running times, each read as one hex byte ("0A" gives 10).
        Relay2StartupNoData.SetGetTime = Convert.ToInt32(Data(33), 16)
        Relay3StartupNoData.SetGetTime = Convert.ToInt32(Data(34), 16)
        Relay4StartupNoData.SetGetTime = Convert.ToInt32(Data(35), 16)
        Relay5StartupNoData.SetGetTime = Convert.ToInt32(Data(36), 16)
        Relay6StartupNoData.SetGetTime = Convert.ToInt32(Data(37), 16)
        Relay7StartupNoData.SetGetTime = Convert.ToInt32(Data(38), 16)
        Relay8StartupNoData.SetGetTime = Convert.ToInt32(Data(39), 16)
        Relay1RunningNoData.SetGetTime = Convert.ToInt32(Data(40), 16)
        Relay2RunningNoData.SetGetTime = Convert.ToInt32(Data(41), 16)
        Relay3RunningNoData.SetGetTime = Convert.ToInt32(Data(42), 16)
        Relay4RunningNoData.SetGetTime = Convert.ToInt32(Data(43), 16)
        Relay5RunningNoData.SetGetTime = Convert.ToInt32(Data(44), 16)
        Relay6RunningNoData.SetGetTime = Convert.ToInt32(Data(45), 16)
        Relay7RunningNoData.SetGetTime = Convert.ToInt32(Data(46), 16)
        Relay8RunningNoData.SetGetTime = Convert.ToInt32(Data(47), 16)

        '
        'Relay-prog
        If Data(48).Substring(0, 1) = "0" Then
            ' Each of entries 48 to 55 holds two characters for one relay. The first sets the
            ' startup action and the second the running action: '0' nothing, '1' on, '2' off. For
            ' example "12" means startup on and running off. Any other character sets no flag, and
            ' an entry shorter than two characters makes Substring throw.
            Relay1StartupNoData.NothingStatus = True
        End If
        If Data(48).Substring(0, 1) = "1" Then Relay1StartupNoData.OnStatus = True
        If Data(48).Substring(0, 1) = "2" Then Relay1StartupNoData.OffStatus = True
        If Data(48).Substring(1, 1) = "0" Then Relay1RunningNoData.NothingStatus = True
        If Data(48).Substring(1, 1) = "1" Then Relay1RunningNoData.OnStatus = True
        If Data(48).Substring(1, 1) = "2" Then Relay1RunningNoData.OffStatus = True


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

        If Data(55).Substring(0, 1) = "0" Then Relay8StartupNoData.NothingStatus = True
        If Data(55).Substring(0, 1) = "1" Then Relay8StartupNoData.OnStatus = True
        If Data(55).Substring(0, 1) = "2" Then Relay8StartupNoData.OffStatus = True
        If Data(55).Substring(1, 1) = "0" Then Relay8RunningNoData.NothingStatus = True
        If Data(55).Substring(1, 1) = "1" Then Relay8RunningNoData.OnStatus = True
        If Data(55).Substring(1, 1) = "2" Then Relay8RunningNoData.OffStatus = True

        ' The box is cleared first so that, if all banks match, the later True is a real change
        ' and the handler always runs. When cleared, the handler re-enables all eight bank boxes
        ' and all the dim boxes.
        AllRelaysUseSameBankAddress.Checked = False     'this triggers an event which changes other boxes
        ' The box is re-checked only when all eight bank addresses are equal. This is the only
        ' case where the linked mode can show what the unit holds.
        If Relay1BankAddress.Value = Relay2BankAddress.Value _
        AndAlso Relay2BankAddress.Value = Relay3BankAddress.Value _
        AndAlso Relay3BankAddress.Value = Relay4BankAddress.Value _
        AndAlso Relay4BankAddress.Value = Relay5BankAddress.Value _
        AndAlso Relay5BankAddress.Value = Relay6BankAddress.Value _
        AndAlso Relay6BankAddress.Value = Relay7BankAddress.Value _
        AndAlso Relay7BankAddress.Value = Relay8BankAddress.Value Then
            ' Checking the box makes the handler overwrite dim addresses 2 to 8 with relay 1's dim
            ' address plus 1 to 7. That is why the dim addresses are loaded after this point, so
            ' the unit's own values win.
            AllRelaysUseSameBankAddress.Checked = True     'this triggers an event which changes other boxes
        End If

        ' Scales a byte from 0 to 255 onto 0 to 100, because 0.390625 is 100/256. For example 0x80
        ' = 128 gives 50, and 0x40 = 64 gives 25. Entries 64 to 71 give the ON levels.
        hsbOP1_RelayON.Value = Convert.ToInt32(Data(64), 16) * 0.390625
        hsbOP2_RelayON.Value = Convert.ToInt32(Data(65), 16) * 0.390625
        hsbOP3_RelayON.Value = Convert.ToInt32(Data(66), 16) * 0.390625
        hsbOP4_RelayON.Value = Convert.ToInt32(Data(67), 16) * 0.390625
        hsbOP5_RelayON.Value = Convert.ToInt32(Data(68), 16) * 0.390625
        hsbOP6_RelayON.Value = Convert.ToInt32(Data(69), 16) * 0.390625
        hsbOP7_RelayON.Value = Convert.ToInt32(Data(70), 16) * 0.390625
        hsbOP8_RelayON.Value = Convert.ToInt32(Data(71), 16) * 0.390625

        ' The OFF levels use the same scaling, read from entries 72 to 79.
        hsbOP1_RelayOFF.Value = Convert.ToInt32(Data(72), 16) * 0.390625
        hsbOP2_RelayOFF.Value = Convert.ToInt32(Data(73), 16) * 0.390625
        hsbOP3_RelayOFF.Value = Convert.ToInt32(Data(74), 16) * 0.390625
        hsbOP4_RelayOFF.Value = Convert.ToInt32(Data(75), 16) * 0.390625
        hsbOP5_RelayOFF.Value = Convert.ToInt32(Data(76), 16) * 0.390625
        hsbOP6_RelayOFF.Value = Convert.ToInt32(Data(77), 16) * 0.390625
        hsbOP7_RelayOFF.Value = Convert.ToInt32(Data(78), 16) * 0.390625
        hsbOP8_RelayOFF.Value = Convert.ToInt32(Data(79), 16) * 0.390625

        '
        'Relay button address
        Relay1DimAddress.Value = Convert.ToInt32(Data(81), 16)
        ' Dim addresses come from entries 81 to 88 without the minus-one offset used for bank
        ' addresses, and entry 80 is not read. Loading them here overrides the consecutive values
        ' the checkbox handler may have just written.
        Relay2DimAddress.Value = Convert.ToInt32(Data(82), 16)
        Relay3DimAddress.Value = Convert.ToInt32(Data(83), 16)
        Relay4DimAddress.Value = Convert.ToInt32(Data(84), 16)
        Relay5DimAddress.Value = Convert.ToInt32(Data(85), 16)
        Relay6DimAddress.Value = Convert.ToInt32(Data(86), 16)
        Relay7DimAddress.Value = Convert.ToInt32(Data(87), 16)
        Relay8DimAddress.Value = Convert.ToInt32(Data(88), 16)


        '
        'Motor drive 
        '
        intDatum2 = Convert.ToInt32(Data(56), 16)      'we think in binary
        ' Builds an eight-character binary string of entry 56, most significant bit first, by
        ' testing and subtracting the weights 128 down to 1. For example 0x2A = 42 gives
        ' "00101010".
        s = ""

        If intDatum2 >= 128 Then
            s += "1"
            intDatum2 -= 128
        Else
            s += "0"
        End If

        If intDatum2 >= 64 Then
            s += "1"
            intDatum2 -= 64
        Else
            s += "0"
        End If

        If intDatum2 >= 32 Then
            s += "1"
            intDatum2 -= 32
        Else
            s += "0"
        End If

        If intDatum2 >= 16 Then
            s += "1"
            intDatum2 -= 16
        Else
            s += "0"
        End If

        '
        If intDatum2 >= 8 Then
            s += "1"
            intDatum2 -= 8
        Else
            s += "0"
        End If
        '
        If intDatum2 >= 4 Then
            s += "1"
            intDatum2 -= 4
        Else
            s += "0"
        End If

        If intDatum2 >= 2 Then
            s += "1"
            intDatum2 -= 2
        Else
            s += "0"
        End If

        If intDatum2 >= 1 Then
            s += "1"
            intDatum2 -= 1
        Else
            s += "0"
        End If


        ' Curtains A, B, C and D use string positions 6, 4, 2 and 0, which are bit weights 2, 8,
        ' 32 and 128. A curtain's box is ticked when its bit is clear. For example "00" ticks all
        ' four, and "AA" = 10101010 ticks none. The comparison converts the character to a number.
        If s.Substring(6, 1) = 0 Then
            chkSelectCurtainA.Checked = True
        Else
            chkSelectCurtainA.Checked = False
        End If

        If s.Substring(4, 1) = 0 Then
            chkSelectCurtainB.Checked = True
        Else
            chkSelectCurtainB.Checked = False
        End If

        If s.Substring(2, 1) = 0 Then
            chkSelectCurtainC.Checked = True
        Else
            chkSelectCurtainC.Checked = False
        End If

        If s.Substring(0, 1) = 0 Then
            chkSelectCurtainD.Checked = True
        Else
            chkSelectCurtainD.Checked = False
        End If

        ' Motor run for A is a 16-bit value with entry 93 as the high byte and entry 89 as the low
        ' byte, divided by 8. For example "01" & "90" = 0x0190 = 400 gives 50. The Double quotient
        ' is rounded when stored in the Integer, so 404/8 = 50.5 gives 50.
        strMotorDriveString = Data(93) & Data(89)
        intMotorDriveSpeedA = Convert.ToInt32(strMotorDriveString, 16) / 8

        ' Clamps the run value to 5 to 200 before it reaches the control, so 0x0000 shows 5 and
        ' 0xFFFF shows 200.
        If intMotorDriveSpeedA > 200 Then intMotorDriveSpeedA = 200
        If intMotorDriveSpeedA < 5 Then intMotorDriveSpeedA = 5
        nudMotorRunA.Value = intMotorDriveSpeedA

        '
        strMotorDriveString = Data(94) & Data(90)
        ' Motor B pairs entries 94 (high) and 90 (low), with the same divide-by-8 and 5 to 200
        ' clamp.
        intMotorDriveSpeedB = Convert.ToInt32(strMotorDriveString, 16) / 8

        If intMotorDriveSpeedB > 200 Then intMotorDriveSpeedB = 200
        If intMotorDriveSpeedB < 5 Then intMotorDriveSpeedB = 5
        nudMotorRunB.Value = intMotorDriveSpeedB
        '
        strMotorDriveString = Data(95) & Data(91)
        ' Motor C pairs entries 95 (high) and 91 (low).
        intMotorDriveSpeedC = Convert.ToInt32(strMotorDriveString, 16) / 8

        If intMotorDriveSpeedC > 200 Then intMotorDriveSpeedC = 200
        If intMotorDriveSpeedC < 5 Then intMotorDriveSpeedC = 5
        nudMotorRunC.Value = intMotorDriveSpeedC
        '
        strMotorDriveString = Data(96) & Data(92)
        ' Motor D pairs entries 96 (high) and 92 (low).
        intMotorDriveSpeedD = Convert.ToInt32(strMotorDriveString, 16) / 8

        If intMotorDriveSpeedD > 200 Then intMotorDriveSpeedD = 200
        If intMotorDriveSpeedD < 5 Then intMotorDriveSpeedD = 5
        nudMotorRunD.Value = intMotorDriveSpeedD

        '
        strDirectionDelayA = Data(97)
        ' The direction delay is a single byte taken directly, with no scaling. It reuses the
        ' speed variable, which is free once nudMotorRunA has been set.
        intMotorDriveSpeedA = Convert.ToInt32(strDirectionDelayA, 16)


        If intMotorDriveSpeedA > 200 Then intMotorDriveSpeedA = 200
        ' The delay's lower limit is 1, not the 5 used for run values, so "00" shows 1 and "FF"
        ' shows 200.
        If intMotorDriveSpeedA < 1 Then intMotorDriveSpeedA = 1
        nudDirectionDelayA.Value = intMotorDriveSpeedA

        '
        strDirectionDelayB = Data(98)
        ' The delay for B comes from entry 98, clamped to 1 to 200.
        intMotorDriveSpeedB = Convert.ToInt32(strDirectionDelayB, 16)


        If intMotorDriveSpeedB > 200 Then intMotorDriveSpeedB = 200
        If intMotorDriveSpeedB < 1 Then intMotorDriveSpeedB = 1
        nudDirectionDelayB.Value = intMotorDriveSpeedB

        '
        strDirectionDelayC = Data(99)
        ' The delay for C comes from entry 99, clamped to 1 to 200.
        intMotorDriveSpeedC = Convert.ToInt32(strDirectionDelayC, 16)


        If intMotorDriveSpeedC > 200 Then intMotorDriveSpeedC = 200
        If intMotorDriveSpeedC < 1 Then intMotorDriveSpeedC = 1
        nudDirectionDelayC.Value = intMotorDriveSpeedC

        '
        strDirectionDelayD = Data(100)
        ' The delay for D comes from entry 100, clamped to 1 to 200.
        intMotorDriveSpeedD = Convert.ToInt32(strDirectionDelayD, 16)


        If intMotorDriveSpeedD > 200 Then intMotorDriveSpeedD = 200
        If intMotorDriveSpeedD < 1 Then intMotorDriveSpeedD = 1
        nudDirectionDelayD.Value = intMotorDriveSpeedD


        Return True
    End Function


    '
    'we need more information if we are going to try to set things up
    'for use next
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        ' SetFactoryDefaults runs first so that the three settings below are applied on top of it
        ' and not replaced by it.
        SetFactoryDefaults()
        rbDimming.Checked = True
        ' If this changes the box, its handler locks relays 2 to 8, copies relay 1's bank address
        ' into them and numbers dim addresses 2 to 8 from relay 1's current dim value. If the box
        ' was already checked, no event is raised.
        AllRelaysUseSameBankAddress.Checked = True
        ' The channel number is written to relay 1 only; nothing in this method copies it to the
        ' other relays.
        Relay1DimAddress.Value = intNextChannelNumber

    End Sub

    ''' <summary>
    ''' Switches between linked mode, where relays 2 to 8 follow relay 1 and are greyed out, and
    ''' independent mode. The checked branch never disables relay 1, so only relay 1 stays editable.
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

            ' Copying here is needed as well as in Relay1BankAddress_ValueChanged, because relay
            ' 1's value may not change after the box is ticked.
            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        Else
            ' Relay 1 is enabled here too, even though the checked branch never disables it.
            Relay1BankAddress.Enabled = True
            Relay2BankAddress.Enabled = True
            Relay3BankAddress.Enabled = True
            Relay4BankAddress.Enabled = True
            Relay5BankAddress.Enabled = True
            Relay6BankAddress.Enabled = True
            Relay7BankAddress.Enabled = True
            Relay8BankAddress.Enabled = True
        End If


        ' The dim addresses are handled in a second test on the same flag. In linked mode, relays
        ' 2 to 8 get consecutive addresses after relay 1.
        If AllRelaysUseSameBankAddress.Checked Then
            Relay2DimAddress.Enabled = False
            Relay3DimAddress.Enabled = False
            Relay4DimAddress.Enabled = False
            Relay5DimAddress.Enabled = False
            Relay6DimAddress.Enabled = False
            Relay7DimAddress.Enabled = False
            Relay8DimAddress.Enabled = False

            'this is a jack-up - because if clicking the default checked is by default
            'is set to ON, so we will have a crash if the value is 255 and
            'we try and add 1 to it
            Try
                ' If the control rejects the sum, as it does past its maximum, the catch sets the
                ' address to 255. For example, with relay 1 at 250, relays 2 to 6 get 251 to 255,
                ' and relays 7 and 8 would need 256 and 257, so they both end at 255.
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
    ''' Keeps relays 2 to 8 equal to relay 1 whenever relay 1's bank address changes in linked mode.
    ''' It also fires during LoadData and whenever the checkbox handler runs. In independent mode it
    ''' does nothing.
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
    ''' When ticked, copies relay 1's startup no-data settings (the on, off and nothing boxes and
    ''' the time selection) to relays 2 to 8 and disables them. When cleared, it re-enables them and
    ''' leaves their values unchanged.
    ''' </summary>
    Private Sub LossOfDataAtStartupMatchOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LossOfDataAtStartupMatchOutput1.CheckedChanged
        If LossOfDataAtStartupMatchOutput1.Checked Then
            Relay2StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay2StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay2StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            ' Copying SelectedIndex requires the two combo boxes to share the same item list; an
            ' index outside the target's range throws.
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
        ' Clearing the box here raises this event again when it was ticked. The Else branch then
        ' runs, so relays 2 to 8 end up enabled and keep the values just copied.
        LossOfDataAtStartupMatchOutput1.Checked = False
    End Sub
End Class
