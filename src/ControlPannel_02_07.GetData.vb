' Builds the display memory image for this panel from the state of its controls and hands it to
' MisaNor. Getdata starts from a 301-entry array of two-character hex strings, all set to "FF". It
' reads MisaNor.UnitMemory entries 0 to 3 and 80, so those must be filled before the call. It then
' overwrites fixed indices with the mode, per-relay bank addresses, tick-box statuses, no-data
' times and modes, ON/OFF levels, dim addresses, the curtain selection, motor run times and
' direction delays. The finished array is then assigned to MisaNor.DisplayMemory.
Partial Public Class ControlPannel_02_07
    Inherits System.Windows.Forms.UserControl

    ''''Sets displaymemory relating to form''''
    Public Function Getdata() As Boolean


        ' Indices 0 to 300 give 301 entries, each a two-character hex string rather than a byte.
        ' Every index the code below does not set keeps "FF" from the loop, for example 4, 6 to
        ' 15, 58 to 63, 101 to 111 and 113 onward.
        Dim TempByteArray(300) As String
        Dim TempString As String
        ' TempInteger holds only the curtain selection mask; TempInt carries every other numeric
        ' value before hex formatting.
        Dim TempInteger As Integer
        Dim TempInt As Integer
        ' TempString2 builds the two-digit no-data mode code for one relay at a time and is reset
        ' at the start of each relay.
        Dim TempString2 As String

        Dim i As Integer

        For i = 0 To 300
            TempByteArray(i) = "FF"
        Next


        ' The first four entries of the unit's own memory are joined so the header can be compared
        ' as one eight-character string.
        TempString = MisaNor.UnitMemory(0) + _
                     MisaNor.UnitMemory(1) + _
                     MisaNor.UnitMemory(2) + _
                     MisaNor.UnitMemory(3)

        'DeviceTypeIndex
        TempByteArray(0) = "02"
        ' Bytes 0 to 3 are written as a fixed header; only byte 2 depends on what the unit
        ' reported.
        TempByteArray(1) = "30"
        TempByteArray(2) = "37"
        TempByteArray(3) = "20"

        ' When the unit's header reads "02303820", byte 2 becomes "38", so the written header
        ' equals the unit's exactly; any other header leaves "37".
        If TempString = "02303820" Then
            TempByteArray(2) = "38"
        End If


        ' Byte 5 holds the output mode, "00" for switching and "01" for dimming; if neither radio
        ' button is checked it stays "FF".
        If rbSwitching.Checked Then
            TempByteArray(5) = "00"
        End If
        If rbDimming.Checked Then
            TempByteArray(5) = "01"
        End If

        ' Each bank address is stored one higher than the control shows, in even indices 16 to 30.
        ' The + with 1 turns the ToString result back into a number, so a value of 15 becomes 16
        ' and is written as "10".
        TempInt = Relay1BankAddress.Value.ToString + 1
        TempByteArray(16) = TempInt.ToString("X2")
        TempInt = Relay2BankAddress.Value.ToString + 1
        TempByteArray(18) = TempInt.ToString("X2")
        TempInt = Relay3BankAddress.Value.ToString + 1
        TempByteArray(20) = TempInt.ToString("X2")
        TempInt = Relay4BankAddress.Value.ToString + 1
        TempByteArray(22) = TempInt.ToString("X2")
        TempInt = Relay5BankAddress.Value.ToString + 1
        TempByteArray(24) = TempInt.ToString("X2")
        TempInt = Relay6BankAddress.Value.ToString + 1
        TempByteArray(26) = TempInt.ToString("X2")
        TempInt = Relay7BankAddress.Value.ToString + 1
        TempByteArray(28) = TempInt.ToString("X2")
        TempInt = Relay8BankAddress.Value.ToString + 1
        TempByteArray(30) = TempInt.ToString("X2")


        ' Each tick-box Status is written as two hex digits into the odd index after its relay's
        ' bank address, so relay 3's status goes to 21 beside its address at 20.
        TempByteArray(17) = _8WayTickBox1.Status.ToString("X2")
        TempByteArray(19) = _8WayTickBox2.Status.ToString("X2")
        TempByteArray(21) = _8WayTickBox3.Status.ToString("X2")
        TempByteArray(23) = _8WayTickBox4.Status.ToString("X2")
        TempByteArray(25) = _8WayTickBox5.Status.ToString("X2")
        TempByteArray(27) = _8WayTickBox6.Status.ToString("X2")
        TempByteArray(29) = _8WayTickBox7.Status.ToString("X2")
        TempByteArray(31) = _8WayTickBox8.Status.ToString("X2")

        ' Startup no-data times for relays 1 to 8 fill indices 32 to 39, and running times fill 40
        ' to 47 in the same relay order.
        TempByteArray(32) = Relay1StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(33) = Relay2StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(34) = Relay3StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(35) = Relay4StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(36) = Relay5StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(37) = Relay6StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(38) = Relay7StartupNoData.SetGetTime.ToString("X2")
        TempByteArray(39) = Relay8StartupNoData.SetGetTime.ToString("X2")

        TempByteArray(40) = Relay1RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(41) = Relay2RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(42) = Relay3RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(43) = Relay4RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(44) = Relay5RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(45) = Relay6RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(46) = Relay7RunningNoData.SetGetTime.ToString("X2")
        TempByteArray(47) = Relay8RunningNoData.SetGetTime.ToString("X2")

        ' For each relay, the startup setting gives the first digit and the running setting the
        ' second. The digit is 0 when NothingStatus is set, 1 when OnStatus is set and 2
        ' otherwise, with NothingStatus checked first. Startup On with running Nothing gives "10";
        ' these are plain digits, not a hex conversion.
        If Relay1StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay1StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay1RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay1RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        ' Relay 1's code goes to 48, and relays 2 to 8 follow in 49 to 55.
        TempByteArray(48) = TempString2

        If Relay2StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay2StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay2RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay2RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(49) = TempString2

        If Relay3StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay3StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay3RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay3RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(50) = TempString2

        If Relay4StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay4StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay4RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay4RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(51) = TempString2

        If Relay5StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay5StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay5RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay5RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(52) = TempString2

        If Relay6StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay6StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay6RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay6RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(53) = TempString2

        If Relay7StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay7StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay7RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay7RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(54) = TempString2

        If Relay8StartupNoData.NothingStatus Then
            TempString2 = "0"
        ElseIf Relay8StartupNoData.OnStatus Then
            TempString2 = "1"
        Else
            TempString2 = "2"
        End If
        If Relay8RunningNoData.NothingStatus Then
            TempString2 = TempString2 + "0"
        ElseIf Relay8RunningNoData.OnStatus Then
            TempString2 = TempString2 + "1"
        Else
            TempString2 = TempString2 + "2"
        End If
        TempByteArray(55) = TempString2

        ' Scroll bar values are scaled by 2.56 and rounded to the nearest integer on assignment. A
        ' value of 50 gives 128, written "80"; a value of 33 gives 84.48, which rounds to 84 and
        ' is written "54". ON levels fill 64 to 71 and OFF levels fill 72 to 79.
        TempInt = (hsbOP1_RelayON.Value * 2.56)
        TempByteArray(64) = TempInt.ToString("X2")
        TempInt = (hsbOP2_RelayON.Value * 2.56)
        TempByteArray(65) = TempInt.ToString("X2")
        TempInt = (hsbOP3_RelayON.Value * 2.56)
        TempByteArray(66) = TempInt.ToString("X2")
        TempInt = (hsbOP4_RelayON.Value * 2.56)
        TempByteArray(67) = TempInt.ToString("X2")
        TempInt = (hsbOP5_RelayON.Value * 2.56)
        TempByteArray(68) = TempInt.ToString("X2")
        TempInt = (hsbOP6_RelayON.Value * 2.56)
        TempByteArray(69) = TempInt.ToString("X2")
        TempInt = (hsbOP7_RelayON.Value * 2.56)
        TempByteArray(70) = TempInt.ToString("X2")
        TempInt = (hsbOP8_RelayON.Value * 2.56)
        TempByteArray(71) = TempInt.ToString("X2")

        TempInt = (hsbOP1_RelayOFF.Value * 2.56)
        TempByteArray(72) = TempInt.ToString("X2")
        TempInt = (hsbOP2_RelayOFF.Value * 2.56)
        TempByteArray(73) = TempInt.ToString("X2")
        TempInt = (hsbOP3_RelayOFF.Value * 2.56)
        TempByteArray(74) = TempInt.ToString("X2")
        TempInt = (hsbOP4_RelayOFF.Value * 2.56)
        TempByteArray(75) = TempInt.ToString("X2")
        TempInt = (hsbOP5_RelayOFF.Value * 2.56)
        TempByteArray(76) = TempInt.ToString("X2")
        TempInt = (hsbOP6_RelayOFF.Value * 2.56)
        TempByteArray(77) = TempInt.ToString("X2")
        TempInt = (hsbOP7_RelayOFF.Value * 2.56)
        TempByteArray(78) = TempInt.ToString("X2")
        TempInt = (hsbOP8_RelayOFF.Value * 2.56)
        TempByteArray(79) = TempInt.ToString("X2")

        ' Byte 80 is copied unchanged from the unit's memory rather than taken from a control.
        TempByteArray(80) = MisaNor.UnitMemory(80) 'Start control Address

        ' Dim addresses go to 81 to 88 exactly as shown, without the +1 applied to bank addresses.
        TempInt = Relay1DimAddress.Value.ToString
        TempByteArray(81) = TempInt.ToString("X2")
        TempInt = Relay2DimAddress.Value.ToString
        TempByteArray(82) = TempInt.ToString("X2")
        TempInt = Relay3DimAddress.Value.ToString
        TempByteArray(83) = TempInt.ToString("X2")
        TempInt = Relay4DimAddress.Value.ToString
        TempByteArray(84) = TempInt.ToString("X2")
        TempInt = Relay5DimAddress.Value.ToString
        TempByteArray(85) = TempInt.ToString("X2")
        TempInt = Relay6DimAddress.Value.ToString
        TempByteArray(86) = TempInt.ToString("X2")
        TempInt = Relay7DimAddress.Value.ToString
        TempByteArray(87) = TempInt.ToString("X2")
        TempInt = Relay8DimAddress.Value.ToString
        TempByteArray(88) = TempInt.ToString("X2")


        TempString = ""

        ' Each curtain adds a two-bit pair, "00" when selected and "11" when not. Later curtains
        ' are prepended, so A takes the lowest two bits and D the highest. With only A checked the
        ' string is "11111100", which parses to 252 and is written "FC"; all checked gives "00"
        ' and none checked gives "FF".
        If chkSelectCurtainA.Checked Then
            TempString = "00"
        Else
            TempString = "11"
        End If
        If chkSelectCurtainB.Checked Then
            TempString = "00" + TempString
        Else
            TempString = "11" + TempString
        End If
        If chkSelectCurtainC.Checked Then
            TempString = "00" + TempString
        Else
            TempString = "11" + TempString
        End If
        If chkSelectCurtainD.Checked Then
            TempString = "00" + TempString
        Else
            TempString = "11" + TempString
        End If
        ' Convert.ToInt16 with base 2 parses the eight binary digits. The result lies in 0 to 255,
        ' so "X2" gives exactly two digits.
        TempInteger = Convert.ToInt16(TempString, 2)

        TempString = TempInteger.ToString("X2")


        ' In switching mode the curtain mask is discarded, and byte 56 is set to "FF" whatever the
        ' check boxes show.
        If rbSwitching.Checked Then
            TempString = "FF"
        End If
        TempByteArray(56) = TempString 'channel 1-4 address 57
        ' Byte 57 is "08" in both modes.
        TempByteArray(57) = "08"       'channel 5-8

        ' Motor run times are multiplied by 8 and padded to four hex digits. The last two digits
        ' go to 89 to 92 as the low byte, and the first two go to 93 to 96 as the high byte. A
        ' value of 100 gives 800, or "0320", so the low byte is "20" and the high byte is "03".
        TempInt = Convert.ToInt32(nudMotorRunA.Value * 8)
        TempByteArray(89) = TempInt.ToString("X4").Substring(2, 2)
        TempInt = Convert.ToInt32(nudMotorRunB.Value * 8)
        TempByteArray(90) = TempInt.ToString("X4").Substring(2, 2)
        TempInt = Convert.ToInt32(nudMotorRunC.Value * 8)
        TempByteArray(91) = TempInt.ToString("X4").Substring(2, 2)
        TempInt = Convert.ToInt32(nudMotorRunD.Value * 8)
        TempByteArray(92) = TempInt.ToString("X4").Substring(2, 2)

        TempInt = Convert.ToInt32(nudMotorRunA.Value * 8)
        TempByteArray(93) = TempInt.ToString("X4").Substring(0, 2)
        TempInt = Convert.ToInt32(nudMotorRunB.Value * 8)
        TempByteArray(94) = TempInt.ToString("X4").Substring(0, 2)
        TempInt = Convert.ToInt32(nudMotorRunC.Value * 8)
        TempByteArray(95) = TempInt.ToString("X4").Substring(0, 2)
        TempInt = Convert.ToInt32(nudMotorRunD.Value * 8)
        TempByteArray(96) = TempInt.ToString("X4").Substring(0, 2)

        ' Direction delays are stored as entered, one hex byte each, in 97 to 100 for A to D.
        TempInt = Convert.ToInt32(nudDirectionDelayA.Value)
        TempByteArray(97) = TempInt.ToString("X2")
        TempInt = Convert.ToInt32(nudDirectionDelayB.Value)
        TempByteArray(98) = TempInt.ToString("X2")
        TempInt = Convert.ToInt32(nudDirectionDelayC.Value)
        TempByteArray(99) = TempInt.ToString("X2")
        TempInt = Convert.ToInt32(nudDirectionDelayD.Value)
        TempByteArray(100) = TempInt.ToString("X2")


        ' Byte 112 is set to the fixed value "AA".
        TempByteArray(112) = "AA"

        ' MisaNor.DisplayMemory is assigned this freshly built array, and no earlier display
        ' contents are read here. True is returned whenever execution reaches this point.
        MisaNor.DisplayMemory = TempByteArray

        Return True

    End Function

End Class
