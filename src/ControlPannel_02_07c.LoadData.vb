' Fills this panel's controls from one device record, held as an array of two-digit hex strings,
' and prepares the panel for the next unit in a chain. LoadData checks a marker byte before it
' touches anything. It then decodes fixed array positions, in order: the mode, per-relay bank
' address and status pairs, timeout times and actions, on and off levels, dimming addresses,
' curtain selection bits, motor run times, direction delays and 16-bit DMX addresses. Run times
' and delays are clamped to fixed ranges before they are assigned. SetupNextUnit resets the panel
' to factory defaults and then applies dimming mode, a shared bank address and the first dimming
' channel.
Partial Public Class ControlPannel_02_07c
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Data must hold at least 113 entries, and each entry read must be hex text, or
    ''' Convert.ToInt32 and Convert.ToInt16 throw. Entries 48 to 55 must hold at least two
    ''' characters, or Substring throws. False is returned only when the marker fails; any exception
    ''' partway through leaves the controls that were already assigned changed.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        'Returns True if successfull

        If Data(112) <> "AA" Then Return False

        ' Mode byte at index 5. A value other than 00, 01 or 02 leaves all three radio buttons
        ' unchanged.
        If Data(5) = "00" Then rbSwitching.Checked = True
        ' The statement after the colon belongs to the single-line If, so cmdNextUnit on MisaNor
        ' is hidden only when the record is in dimming mode.
        If Data(5) = "01" Then rbDimming.Checked = True : MisaNor.cmdNextUnit.Visible = False
        If Data(5) = "02" Then rbDMX.Checked = True

        Dim sTmp As String
        Dim intTmp2 As Integer
        Dim intData As Object
        Dim intRelayCurtainByte As Integer

        Dim DataString As String
        Dim CurrentData As String
        Dim Temp As String

        intData = Convert.ToInt32(Data(16), 16) - 1

        Dim intScrollCalc As Object = Relay2BankAddress.Maximum

        ' Bank addresses sit at even indices 16 to 30 and are stored one higher than the value
        ' shown; hex "05" displays as 4.
        Relay1BankAddress.Value = Convert.ToInt32(Data(16), 16) - 1
        Relay2BankAddress.Value = Convert.ToInt32(Data(18), 16) - 1
        Relay3BankAddress.Value = Convert.ToInt32(Data(20), 16) - 1
        Relay4BankAddress.Value = Convert.ToInt32(Data(22), 16) - 1
        Relay5BankAddress.Value = Convert.ToInt32(Data(24), 16) - 1
        Relay6BankAddress.Value = Convert.ToInt32(Data(26), 16) - 1
        Relay7BankAddress.Value = Convert.ToInt32(Data(28), 16) - 1
        Relay8BankAddress.Value = Convert.ToInt32(Data(30), 16) - 1

        ' Each status byte sits at the odd index just after its relay's bank address, so every
        ' relay owns an adjacent pair, and the raw byte value is used as it is.
        _8WayTickBox1.Status = Convert.ToInt32(Data(17), 16)
        _8WayTickBox2.Status = Convert.ToInt32(Data(19), 16)
        _8WayTickBox3.Status = Convert.ToInt32(Data(21), 16)
        _8WayTickBox4.Status = Convert.ToInt32(Data(23), 16)
        _8WayTickBox5.Status = Convert.ToInt32(Data(25), 16)
        _8WayTickBox6.Status = Convert.ToInt32(Data(27), 16)
        _8WayTickBox7.Status = Convert.ToInt32(Data(29), 16)
        _8WayTickBox8.Status = Convert.ToInt32(Data(31), 16)

        ' Indices 32 to 39 hold the startup times and 40 to 47 the running times, one byte per
        ' relay in relay order, passed through unscaled.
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

        ' Each byte from 48 to 55 packs one relay's two actions. The first hex digit is the
        ' startup action and the second is the running action, where 0 means nothing, 1 means on
        ' and 2 means off. For example, "12" sets startup to On and running to Off. Any other
        ' digit leaves that control untouched.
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

        ' The box is cleared first and set again only if all eight bank values are equal, so a
        ' leftover checked state from an earlier record never survives.
        AllRelaysUseSameBankAddress.Checked = False
        If Relay1BankAddress.Value = Relay2BankAddress.Value AndAlso Relay2BankAddress.Value = Relay3BankAddress.Value AndAlso Relay3BankAddress.Value = Relay4BankAddress.Value AndAlso Relay4BankAddress.Value = Relay5BankAddress.Value AndAlso Relay5BankAddress.Value = Relay6BankAddress.Value AndAlso Relay6BankAddress.Value = Relay7BankAddress.Value AndAlso Relay7BankAddress.Value = Relay8BankAddress.Value Then AllRelaysUseSameBankAddress.Checked = True

        ' The ON levels at 58 to 65 and the OFF levels at 66 to 73 are scaled from a byte to a
        ' percentage. 100 / 256 is floating division, and the Double result is rounded when it is
        ' assigned. For example, "80" (128) gives 50, and "FF" (255) gives 99.6, which rounds to
        ' 100.
        hsbOP1_RelayON.Value = Convert.ToInt32(Data(58), 16) * (100 / 256)
        hsbOP2_RelayON.Value = Convert.ToInt32(Data(59), 16) * (100 / 256)
        hsbOP3_RelayON.Value = Convert.ToInt32(Data(60), 16) * (100 / 256)
        hsbOP4_RelayON.Value = Convert.ToInt32(Data(61), 16) * (100 / 256)
        hsbOP5_RelayON.Value = Convert.ToInt32(Data(62), 16) * (100 / 256)
        hsbOP6_RelayON.Value = Convert.ToInt32(Data(63), 16) * (100 / 256)
        hsbOP7_RelayON.Value = Convert.ToInt32(Data(64), 16) * (100 / 256)
        hsbOP8_RelayON.Value = Convert.ToInt32(Data(65), 16) * (100 / 256)

        hsbOP1_RelayOFF.Value = Convert.ToInt32(Data(66), 16) * (100 / 256)
        hsbOP2_RelayOFF.Value = Convert.ToInt32(Data(67), 16) * (100 / 256)
        hsbOP3_RelayOFF.Value = Convert.ToInt32(Data(68), 16) * (100 / 256)
        hsbOP4_RelayOFF.Value = Convert.ToInt32(Data(69), 16) * (100 / 256)
        hsbOP5_RelayOFF.Value = Convert.ToInt32(Data(70), 16) * (100 / 256)
        hsbOP6_RelayOFF.Value = Convert.ToInt32(Data(71), 16) * (100 / 256)
        hsbOP7_RelayOFF.Value = Convert.ToInt32(Data(72), 16) * (100 / 256)
        hsbOP8_RelayOFF.Value = Convert.ToInt32(Data(73), 16) * (100 / 256)

        ' Dimming addresses at 75 to 82 are taken as raw byte values with no offset, unlike the
        ' bank addresses.
        Relay1DimAddress.Value = Convert.ToInt32(Data(75), 16)
        Relay2DimAddress.Value = Convert.ToInt32(Data(76), 16)
        Relay3DimAddress.Value = Convert.ToInt32(Data(77), 16)
        Relay4DimAddress.Value = Convert.ToInt32(Data(78), 16)
        Relay5DimAddress.Value = Convert.ToInt32(Data(79), 16)
        Relay6DimAddress.Value = Convert.ToInt32(Data(80), 16)
        Relay7DimAddress.Value = Convert.ToInt32(Data(81), 16)
        Relay8DimAddress.Value = Convert.ToInt32(Data(82), 16)

        ' Byte 56 holds curtain flags as bits. The steps below spell it out as an eight-character
        ' binary string, most significant bit first, by subtracting each power of two that still
        ' fits.
        intRelayCurtainByte = Convert.ToInt32(Data(56), 16)

        DataString = ""

        ' Worked example: "A5" is 165. 128 fits, leaving 37; 64 does not; 32 fits, leaving 5; 16
        ' and 8 do not; 4 fits, leaving 1; 2 does not; 1 fits. The result is "10100101".
        If intRelayCurtainByte >= 128 Then
            DataString &= "1"
            intRelayCurtainByte -= 128
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 64 Then
            DataString &= "1"
            intRelayCurtainByte -= 64
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 32 Then
            DataString &= "1"
            intRelayCurtainByte -= 32
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 16 Then
            DataString &= "1"
            intRelayCurtainByte -= 16
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 8 Then
            DataString &= "1"
            intRelayCurtainByte -= 8
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 4 Then
            DataString &= "1"
            intRelayCurtainByte -= 4
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 2 Then
            DataString &= "1"
            intRelayCurtainByte -= 2
        Else
            DataString &= "0"
        End If

        If intRelayCurtainByte >= 1 Then
            DataString &= "1"
            intRelayCurtainByte -= 1
        Else
            DataString &= "0"
        End If


        CurrentData = DataString


        ' Character positions 6, 4, 2 and 0 carry bit values 2, 8, 32 and 128 for curtains A to D.
        ' A curtain is selected when its bit is clear. With "10100101", A and B are checked and C
        ' and D are cleared. The comparison works by converting the character to a number.
        If CurrentData.Substring(6, 1) = 0 Then
            chkSelectCurtainA.Checked = True
        Else
            chkSelectCurtainA.Checked = False
        End If
        If CurrentData.Substring(4, 1) = 0 Then
            chkSelectCurtainB.Checked = True
        Else
            chkSelectCurtainB.Checked = False
        End If
        If CurrentData.Substring(2, 1) = 0 Then
            chkSelectCurtainC.Checked = True
        Else
            chkSelectCurtainC.Checked = False
        End If
        If CurrentData.Substring(0, 1) = 0 Then
            chkSelectCurtainD.Checked = True
        Else
            chkSelectCurtainD.Checked = False
        End If


        ' A motor run time is 16 bits wide, with its high byte at 87 to 90 and its low byte at 83
        ' to 86. The two are joined into four hex digits and divided by 8, and the quotient is
        ' rounded on assignment. For example, "01" & "40" is 320, which gives 40.
        Temp = "" & Data(87) & Data(83)
        intTmp2 = Convert.ToInt32(Temp, 16) / 8
        ' The clamp keeps the value within 5 to 200. "00" & "14" is 20, which divides to 2.5,
        ' rounds to 2 and is raised to 5.
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 5 Then intTmp2 = 5
        nudMotorRunA.Value = intTmp2

        Temp = "" & Data(88) & Data(84)
        intTmp2 = Convert.ToInt32(Temp, 16) / 8
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 5 Then intTmp2 = 5
        nudMotorRunB.Value = intTmp2

        Temp = "" & Data(89) & Data(85)
        intTmp2 = Convert.ToInt32(Temp, 16) / 8
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 5 Then intTmp2 = 5
        nudMotorRunC.Value = intTmp2

        Temp = "" & Data(90) & Data(86)
        intTmp2 = Convert.ToInt32(Temp, 16) / 8
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 5 Then intTmp2 = 5
        nudMotorRunD.Value = intTmp2

        ' Direction delays at 91 to 94 are single bytes clamped to 1 to 200, so "00" becomes 1 and
        ' "FF" (255) becomes 200.
        Temp = Data(91)
        intTmp2 = Convert.ToInt32(Temp, 16)
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 1 Then intTmp2 = 1
        nudDirectionDelayA.Value = intTmp2

        Temp = Data(92)
        intTmp2 = Convert.ToInt32(Temp, 16)
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 1 Then intTmp2 = 1
        nudDirectionDelayB.Value = intTmp2

        Temp = Data(93)
        intTmp2 = Convert.ToInt32(Temp, 16)
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 1 Then intTmp2 = 1
        nudDirectionDelayC.Value = intTmp2

        Temp = Data(94)
        intTmp2 = Convert.ToInt32(Temp, 16)
        If intTmp2 > 200 Then intTmp2 = 200
        If intTmp2 < 1 Then intTmp2 = 1
        nudDirectionDelayD.Value = intTmp2

        ' Control data  
        Temp = "" & Data(95) & Data(103)
        ' Each DMX address joins a high byte from 95 to 102 with a low byte from 103 to 110; "01"
        ' & "FF" gives 511. Convert.ToInt16 reads four hex digits as a signed 16-bit value, so
        ' values of 8000 and above come out negative. The number passes through the String sTmp
        ' and is converted back when assigned to Value.
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_1.Value = sTmp
        Temp = "" & Data(96) & Data(104)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_2.Value = sTmp
        Temp = "" & Data(97) & Data(105)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_3.Value = sTmp
        Temp = "" & Data(98) & Data(106)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_4.Value = sTmp
        Temp = "" & Data(99) & Data(107)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_5.Value = sTmp
        Temp = "" & Data(100) & Data(108)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_6.Value = sTmp
        Temp = "" & Data(101) & Data(109)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_7.Value = sTmp
        Temp = "" & Data(102) & Data(110)
        sTmp = Convert.ToInt16(Temp, 16)
        Relay_DMX_Address_8.Value = sTmp

        ' Reached only after every field above has been applied without an exception.
        Return True
    End Function

    ''' <summary>
    ''' Prepares the panel for the next unit by starting from defaults, then forcing dimming mode, a
    ''' shared bank address and the given first dimming channel.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        ' Defaults are applied first so that the three settings below are written after the reset
        ' and are the values left in place.
        SetFactoryDefaults()
        rbDimming.Checked = True
        AllRelaysUseSameBankAddress.Checked = True
        Relay1DimAddress.Value = intNextChannelNumber
    End Sub
End Class
