' Populates the settings form of a relay control from a received packet and prepares the form for
' the next unit. LoadData takes an array of two-character hex strings and reads fixed positions
' from it. It fills the mode buttons, bank addresses, tick-box masks, no-data timings and
' behaviours, on/off levels, dim addresses, curtain options and DMX addresses. It returns False
' without touching the form when the marker at index 112 is wrong. SetupNextUnit applies factory
' defaults first and then forces dimming mode on a chosen channel, which links to the MisaNor
' button that LoadData shows in dimming mode.
Partial Public Class ControlPannel_02_07a
    Inherits System.Windows.Forms.UserControl

    Public Function LoadData(ByVal Data() As String) As Boolean
        'returns true if data packet format correct
        'returns false if data packet is not in a valid format

        If Not Data(112) = "AA" Then Return False
        Dim RelayAddress As String
        Dim H1 As Integer
        Dim S2, S3 As String


        ' Index 5 selects the mode, and only the exact strings "00", "01" and "02" are handled.
        ' Any other value leaves all three radio buttons as they were. Dimming mode also makes
        ' cmdNextUnit on MisaNor visible.
        If Data(5) = "00" Then rbSwitching.Checked = True
        If Data(5) = "01" Then rbDimming.Checked = True : My.Forms.MisaNor.cmdNextUnit.Visible = True
        If Data(5) = "02" Then rbDMX.Checked = True
        Dim FirstBankAddress As Object = Convert.ToInt32(Data(16), 16) - 1
        Dim BankAddressMaximum As Object = Relay2BankAddress.Maximum
        ' Bank addresses sit at the even indices 16 to 30 and are stored one lower than sent. For
        ' example, "01" becomes 0 and "0A" becomes 9. Each one pairs with the tick-box mask at the
        ' odd index just after it.
        Relay1BankAddress.Value = Convert.ToInt32(Data(16), 16) - 1
        Relay2BankAddress.Value = Convert.ToInt32(Data(18), 16) - 1
        Relay3BankAddress.Value = Convert.ToInt32(Data(20), 16) - 1
        Relay4BankAddress.Value = Convert.ToInt32(Data(22), 16) - 1
        Relay5BankAddress.Value = Convert.ToInt32(Data(24), 16) - 1
        Relay6BankAddress.Value = Convert.ToInt32(Data(26), 16) - 1
        Relay7BankAddress.Value = Convert.ToInt32(Data(28), 16) - 1
        Relay8BankAddress.Value = Convert.ToInt32(Data(30), 16) - 1
        ' Each tick box takes a whole byte as its Status. For example, "81" gives 129.
        _8WayTickBox1.Status = Convert.ToInt32(Data(17), 16)
        _8WayTickBox2.Status = Convert.ToInt32(Data(19), 16)
        _8WayTickBox3.Status = Convert.ToInt32(Data(21), 16)
        _8WayTickBox4.Status = Convert.ToInt32(Data(23), 16)
        _8WayTickBox5.Status = Convert.ToInt32(Data(25), 16)
        _8WayTickBox6.Status = Convert.ToInt32(Data(27), 16)
        _8WayTickBox7.Status = Convert.ToInt32(Data(29), 16)
        _8WayTickBox8.Status = Convert.ToInt32(Data(31), 16)
        ' Startup no-data times come from indices 32 to 39 and running no-data times from 40 to
        ' 47, one byte per relay in relay order.
        Relay1StartupNoData.SetGetTime = Convert.ToInt32(Data(32), 16)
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
        ' Indices 48 to 55 each hold two hex digits for one relay. The first character sets the
        ' startup behaviour and the second sets the running behaviour: 0 means nothing, 1 means on
        ' and 2 means off. Only the matching flag is set True. A character outside 0 to 2 leaves
        ' the control as it was, and a string shorter than two characters makes Substring throw.
        If Data(48).Substring(0, 1) = "0" Then Relay1StartupNoData.NothingStatus = True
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


        ' The box is cleared first so that it ends up checked only when the eight bank addresses
        ' just loaded are all equal, and never stays checked from an earlier load.
        AllRelaysUseSameBankAddress.Checked = False

        If Relay1BankAddress.Value = Relay2BankAddress.Value AndAlso _
           Relay2BankAddress.Value = Relay3BankAddress.Value AndAlso _
           Relay3BankAddress.Value = Relay4BankAddress.Value AndAlso _
           Relay4BankAddress.Value = Relay5BankAddress.Value AndAlso _
           Relay5BankAddress.Value = Relay6BankAddress.Value AndAlso _
           Relay6BankAddress.Value = Relay7BankAddress.Value AndAlso _
           Relay7BankAddress.Value = Relay8BankAddress.Value Then _
        AllRelaysUseSameBankAddress.Checked = True


        ' Each level byte is multiplied by 0.390625, which maps 0 to FF onto 0 to 99.609375. For
        ' example, "80" gives 50 and "40" gives 25. ON levels come from indices 58 to 65 and OFF
        ' levels from 66 to 73.
        hsbOP1_RelayON.Value = Convert.ToInt32(Data(58), 16) * 0.390625
        hsbOP2_RelayON.Value = Convert.ToInt32(Data(59), 16) * 0.390625
        hsbOP3_RelayON.Value = Convert.ToInt32(Data(60), 16) * 0.390625
        hsbOP4_RelayON.Value = Convert.ToInt32(Data(61), 16) * 0.390625
        hsbOP5_RelayON.Value = Convert.ToInt32(Data(62), 16) * 0.390625
        hsbOP6_RelayON.Value = Convert.ToInt32(Data(63), 16) * 0.390625
        hsbOP7_RelayON.Value = Convert.ToInt32(Data(64), 16) * 0.390625
        hsbOP8_RelayON.Value = Convert.ToInt32(Data(65), 16) * 0.390625

        hsbOP1_RelayOFF.Value = Convert.ToInt32(Data(66), 16) * 0.390625
        hsbOP2_RelayOFF.Value = Convert.ToInt32(Data(67), 16) * 0.390625
        hsbOP3_RelayOFF.Value = Convert.ToInt32(Data(68), 16) * 0.390625
        hsbOP4_RelayOFF.Value = Convert.ToInt32(Data(69), 16) * 0.390625
        hsbOP5_RelayOFF.Value = Convert.ToInt32(Data(70), 16) * 0.390625
        hsbOP6_RelayOFF.Value = Convert.ToInt32(Data(71), 16) * 0.390625
        hsbOP7_RelayOFF.Value = Convert.ToInt32(Data(72), 16) * 0.390625
        hsbOP8_RelayOFF.Value = Convert.ToInt32(Data(73), 16) * 0.390625

        '****************************dimming address***********************************************
        Relay1DimAddress.Value = Convert.ToInt32(Data(75), 16)
        ' Dim addresses are read as raw bytes without the minus-one adjustment used for bank
        ' addresses. Relay 1 comes from index 75 and relays 2 to 8 from indices 76 to 82.
        Relay2DimAddress.Value = Convert.ToInt32(Data(76), 16)
        Relay3DimAddress.Value = Convert.ToInt32(Data(77), 16)
        Relay4DimAddress.Value = Convert.ToInt32(Data(78), 16)
        Relay5DimAddress.Value = Convert.ToInt32(Data(79), 16)
        Relay6DimAddress.Value = Convert.ToInt32(Data(80), 16)
        Relay7DimAddress.Value = Convert.ToInt32(Data(81), 16)
        Relay8DimAddress.Value = Convert.ToInt32(Data(82), 16)

        ' The byte at index 56 is expanded into an eight-character string by repeated subtraction,
        ' with the most significant bit first. For example, "0A" (10) becomes "00001010".
        Dim ByteMask As Integer = Convert.ToInt32(Data(56), 16)
        Dim CurtainSelectBits As String = ""
        If ByteMask >= 128 Then CurtainSelectBits &= "1" : ByteMask -= 128 Else CurtainSelectBits &= "0"
        If ByteMask >= 64 Then CurtainSelectBits &= "1" : ByteMask -= 64 Else CurtainSelectBits &= "0"
        If ByteMask >= 32 Then CurtainSelectBits &= "1" : ByteMask -= 32 Else CurtainSelectBits &= "0"
        If ByteMask >= 16 Then CurtainSelectBits &= "1" : ByteMask -= 16 Else CurtainSelectBits &= "0"
        If ByteMask >= 8 Then CurtainSelectBits &= "1" : ByteMask -= 8 Else CurtainSelectBits &= "0"
        If ByteMask >= 4 Then CurtainSelectBits &= "1" : ByteMask -= 4 Else CurtainSelectBits &= "0"
        If ByteMask >= 2 Then CurtainSelectBits &= "1" : ByteMask -= 2 Else CurtainSelectBits &= "0"
        If ByteMask >= 1 Then CurtainSelectBits &= "1" : ByteMask -= 1 Else CurtainSelectBits &= "0"

        ' Only string positions 6, 4, 2 and 0 are read, which are bits 1, 3, 5 and 7, for curtains
        ' A to D. The comparison with 0 is numeric, so a clear bit checks the box. With
        ' "00001010", A and B are unchecked and C and D are checked.
        If CurtainSelectBits.Substring(6, 1) = 0 Then chkSelectCurtainA.Checked = True Else chkSelectCurtainA.Checked = False
        If CurtainSelectBits.Substring(4, 1) = 0 Then chkSelectCurtainB.Checked = True Else chkSelectCurtainB.Checked = False
        If CurtainSelectBits.Substring(2, 1) = 0 Then chkSelectCurtainC.Checked = True Else chkSelectCurtainC.Checked = False
        If CurtainSelectBits.Substring(0, 1) = 0 Then chkSelectCurtainD.Checked = True Else chkSelectCurtainD.Checked = False
        Dim HexStringWorkingData As String
        Dim IntWorkingData As Integer
        ' Motor run time is a 16-bit value with its high byte at index 87 and its low byte at
        ' index 83, divided by 8. The "/" operator yields a Double that is rounded to nearest even
        ' when stored in the Integer. For example, "03"+"20" is 800, giving 100. The result is
        ' then clamped to 5 to 200, so 0x0014 gives 2.5, which rounds to 2 and is raised to 5.
        HexStringWorkingData = Data(87) & Data(83)
        IntWorkingData = Convert.ToInt32(HexStringWorkingData, 16) / 8
        If IntWorkingData > 200 Then IntWorkingData = 200
        If IntWorkingData < 5 Then IntWorkingData = 5
        nudMotorRunA.Value = IntWorkingData

        ' Curtain B uses the same layout, with its high byte at index 88 and its low byte at index
        ' 84.
        HexStringWorkingData = Data(88) & Data(84)
        IntWorkingData = Convert.ToInt32(HexStringWorkingData, 16) / 8
        If IntWorkingData > 200 Then IntWorkingData = 200
        If IntWorkingData < 5 Then IntWorkingData = 5
        nudMotorRunB.Value = IntWorkingData

        ' Curtain C uses the same layout, with its high byte at index 89 and its low byte at index
        ' 85.
        HexStringWorkingData = Data(89) & Data(85)
        IntWorkingData = Convert.ToInt32(HexStringWorkingData, 16) / 8
        If IntWorkingData > 200 Then IntWorkingData = 200
        If IntWorkingData < 5 Then IntWorkingData = 5
        nudMotorRunC.Value = IntWorkingData

        ' Curtain D uses the same layout, with its high byte at index 90 and its low byte at index
        ' 86.
        HexStringWorkingData = Data(90) & Data(86)
        IntWorkingData = Convert.ToInt32(HexStringWorkingData, 16) / 8
        If IntWorkingData > 200 Then IntWorkingData = 200
        If IntWorkingData < 5 Then IntWorkingData = 5
        nudMotorRunD.Value = IntWorkingData

        S3 = Data(91)
        ' Direction delay is a single byte clamped to 1 to 200, so "00" becomes 1 and "FF" becomes
        ' 200.
        H1 = Convert.ToInt32(S3, 16)
        If H1 > 200 Then H1 = 200
        If H1 < 1 Then H1 = 1
        nudDirectionDelayA.Value = H1

        S3 = Data(92)
        ' Curtains B to D repeat the same single-byte read and clamp from indices 92, 93 and 94.
        H1 = Convert.ToInt32(S3, 16)
        If H1 > 200 Then H1 = 200
        If H1 < 1 Then H1 = 1
        nudDirectionDelayB.Value = H1

        S3 = Data(93)
        H1 = Convert.ToInt32(S3, 16)
        If H1 > 200 Then H1 = 200
        If H1 < 1 Then H1 = 1
        nudDirectionDelayC.Value = H1

        S3 = Data(94)
        H1 = Convert.ToInt32(S3, 16)
        If H1 > 200 Then H1 = 200
        If H1 < 1 Then H1 = 1
        nudDirectionDelayD.Value = H1


        ' DMX addresses join a high byte from indices 95 to 102 with a low byte from indices 103
        ' to 110. For example, "01"+"FF" gives 511. Convert.ToInt16 reads 8000 to FFFF as negative
        ' numbers. The result passes through the String RelayAddress and is converted again when
        ' it is assigned to Value.
        S2 = Data(95) & Data(103)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_1.Value = RelayAddress
        S2 = Data(96) & Data(104)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_2.Value = RelayAddress
        S2 = Data(97) & Data(105)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_3.Value = RelayAddress
        S2 = Data(98) & Data(106)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_4.Value = RelayAddress
        S2 = Data(99) & Data(107)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_5.Value = RelayAddress
        S2 = Data(100) & Data(108)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_6.Value = RelayAddress
        S2 = Data(101) & Data(109)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_7.Value = RelayAddress
        S2 = Data(102) & Data(110)
        RelayAddress = Convert.ToInt16(S2, 16)
        Relay_DMX_Address_8.Value = RelayAddress


        ' True is reached only after every field has been parsed. A field that is not valid hex
        ' raises an exception from Convert instead of producing a False result.
        Return True
    End Function
    ''' <summary>
    ''' SetFactoryDefaults runs first so that the dimming mode, shared bank address and channel set
    ''' next are not overwritten by the reset. Only relay 1 receives the given channel number, and
    ''' relays 2 to 8 keep whatever SetFactoryDefaults gave them.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        'this is the NEXT setup in filchain
        SetFactoryDefaults()
        rbDimming.Checked = True
        AllRelaysUseSameBankAddress.Checked = True
        Relay1DimAddress.Value = intNextChannelNumber
    End Sub

End Class
