' Turns the settings shown on this control into a 128-entry table of two-digit hex strings, checks
' it against memory read from the connected unit, and publishes it through MisaNor.DisplayMemory.
' SetFactoryDefaults builds the baseline table: every entry starts as "FF", fixed defaults are
' then written, and a firmware code at entry 114 is picked from six flags; the table can also be
' pushed onto the screen through LoadData. GetData starts from that baseline with every flag
' False, overwrites entries from the controls, and reads MisaNor.UnitMemory only after
' GetMemoryFromUnit(False) reports success. SetupNextUnit reloads defaults for the unit type code
' in UnitMemory(113) and assigns consecutive QS200 addresses. The three protocol radio handlers
' swap which output group boxes are visible, call SetupTabs, and hide MisaNor.cmdNextUnit.
Imports System.IO.Ports
Partial Public Class ControlPannel_01_01m
    Inherits UserControl

    ''' <summary>
    ''' Returns False without touching MisaNor.DisplayMemory when unit memory cannot be fetched,
    ''' when the selected protocol is rejected for the unit's type code, or when the disconnected
    ''' firmware check fails. Otherwise it assigns the finished table and returns True, so callers
    ''' must check the result before using DisplayMemory.
    ''' </summary>
    Public Function GetData() As Boolean

        ' Despite the name, this holds the on levels of all four outputs at indexes 0-3 and their
        ' off levels at indexes 4-7, mirroring table entries 72-79.
        Dim arrOP1RelayLevels(7) As Int16 'OP1-OP4 Relay on levels, Op1-Op4 Relay off levels
        Dim arrLevelBytes(7) As String
        Dim bolOK As Boolean
        Dim strThisMemoryLocationValue(127) As String
        ' With every flag False, the key is "000000", so Case Else sets nothing and entry 114
        ' stays "FF". No LoadData call is made, and entries never overwritten below (0-3, 48-51,
        ' 80-81, 112) keep their defaults.
        strThisMemoryLocationValue = SetFactoryDefaults(False, False, False, False, False, False, False)

        'disable outputs, firmware, device type
        Dim Int16Val As Int16
        Dim strTemp1 As String
        Dim strTemp2 As String
        ' Builds a four-bit string with output 4 leftmost and output 1 rightmost, where a checked
        ' (disabled) box gives 0. For example, with only output 2 checked the string is "1101",
        ' which is 13 and is stored as "0D"; with none checked it is "0F", matching the default.
        If chk_DisableOuput_1.Checked = True Then
            strTemp2 = "0"
        Else
            strTemp2 = "1"
        End If
        If chk_DisableOuput_2.Checked = True Then
            strTemp2 = "0" & strTemp2
        Else
            strTemp2 = "1" & strTemp2
        End If
        If chk_DisableOuput_3.Checked = True Then
            strTemp2 = "0" & strTemp2
        Else
            strTemp2 = "1" & strTemp2
        End If
        If chk_DisableOuput_4.Checked = True Then
            strTemp2 = "0" & strTemp2
        Else
            strTemp2 = "1" & strTemp2
        End If
        Int16Val = Convert.ToInt16(strTemp2, 2)
        strTemp2 = Int16Val.ToString("X2")
        strThisMemoryLocationValue(11) = strTemp2 'disable outputs

        ' If none of the three buttons is checked, entry 12 keeps its default of "01".
        If rbMerlin.Checked = True Then strThisMemoryLocationValue(12) = "00"
        If rbQS200.Checked = True Then strThisMemoryLocationValue(12) = "01"
        If rbDMX.Checked = True Then strThisMemoryLocationValue(12) = "02"
        ' Entry 13 is "00" only when rbOP2_DSI is checked; any other state gives "01".
        If rbOP2_DSI.Checked = True Then
            strThisMemoryLocationValue(13) = "00"
        Else
            strThisMemoryLocationValue(13) = "01"
        End If
        ' These overwrite the baseline "01" values of entries 14 and 15 with "00".
        strThisMemoryLocationValue(14) = "00"
        strThisMemoryLocationValue(15) = "00"

        ' Scene levels are copied unchanged from the class fields, eight per channel in scene
        ' order, so whatever text those fields hold goes straight into entries 16-47.
        strThisMemoryLocationValue(16) = strChan1Scene1Level
        strThisMemoryLocationValue(17) = strChan1Scene2Level
        strThisMemoryLocationValue(18) = strChan1Scene3Level
        strThisMemoryLocationValue(19) = strChan1Scene4Level
        strThisMemoryLocationValue(20) = strChan1Scene5Level
        strThisMemoryLocationValue(21) = strChan1Scene6Level
        strThisMemoryLocationValue(22) = strChan1Scene7Level
        strThisMemoryLocationValue(23) = strChan1Scene8Level

        strThisMemoryLocationValue(24) = strChan2Scene1Level
        strThisMemoryLocationValue(25) = strChan2Scene2Level
        strThisMemoryLocationValue(26) = strChan2Scene3Level
        strThisMemoryLocationValue(27) = strChan2Scene4Level
        strThisMemoryLocationValue(28) = strChan2Scene5Level
        strThisMemoryLocationValue(29) = strChan2Scene6Level
        strThisMemoryLocationValue(30) = strChan2Scene7Level
        strThisMemoryLocationValue(31) = strChan2Scene8Level

        strThisMemoryLocationValue(32) = strChan3Scene1Level
        strThisMemoryLocationValue(33) = strChan3Scene2Level
        strThisMemoryLocationValue(34) = strChan3Scene3Level
        strThisMemoryLocationValue(35) = strChan3Scene4Level
        strThisMemoryLocationValue(36) = strChan3Scene5Level
        strThisMemoryLocationValue(37) = strChan3Scene6Level
        strThisMemoryLocationValue(38) = strChan3Scene7Level
        strThisMemoryLocationValue(39) = strChan3Scene8Level

        strThisMemoryLocationValue(40) = strChan4Scene1Level
        strThisMemoryLocationValue(41) = strChan4Scene2Level
        strThisMemoryLocationValue(42) = strChan4Scene3Level
        strThisMemoryLocationValue(43) = strChan4Scene4Level
        strThisMemoryLocationValue(44) = strChan4Scene5Level
        strThisMemoryLocationValue(45) = strChan4Scene6Level
        strThisMemoryLocationValue(46) = strChan4Scene7Level
        strThisMemoryLocationValue(47) = strChan4Scene8Level

        'output channel master and single channel for merlin
        strThisMemoryLocationValue(52) = Convert.ToInt16(Output1Zone.Value.ToString, 10).ToString("X2")
        ' Zone, channel and fade values are read as decimal and written as hex, so 12 becomes
        ' "0C". X2 is only a minimum width, so a value above 255 would produce more than two
        ' digits.
        strThisMemoryLocationValue(53) = Convert.ToInt16(Output2Zone.Value.ToString, 10).ToString("X2")
        strThisMemoryLocationValue(54) = Convert.ToInt16(Output3Zone.Value.ToString, 10).ToString("X2")
        strThisMemoryLocationValue(55) = Convert.ToInt16(Output4Zone.Value.ToString, 10).ToString("X2")
        strThisMemoryLocationValue(56) = Convert.ToInt16(Output1Channel.Value.ToString, 10).ToString("X2")
        ' Channel 1 with its master box unchecked is stored as "00", which matches the baseline
        ' "00" in entry 56. The same rule is repeated for each output.
        If strThisMemoryLocationValue(56) = "01" And Output1Master.Checked = False Then strThisMemoryLocationValue(56) = "00"
        strThisMemoryLocationValue(57) = Convert.ToInt16(Output2Channel.Value.ToString, 10).ToString("X2")
        If strThisMemoryLocationValue(57) = "01" And Output2Master.Checked = False Then strThisMemoryLocationValue(57) = "00"
        strThisMemoryLocationValue(58) = Convert.ToInt16(Output3Channel.Value.ToString, 10).ToString("X2")
        If strThisMemoryLocationValue(58) = "01" And Output3Master.Checked = False Then strThisMemoryLocationValue(58) = "00"
        strThisMemoryLocationValue(59) = Convert.ToInt16(Output4Channel.Value.ToString, 10).ToString("X2")
        If strThisMemoryLocationValue(59) = "01" And Output4Master.Checked = False Then strThisMemoryLocationValue(59) = "00"

        ' Fade values for the four outputs go to entries 60-63, using the same decimal-to-hex
        ' conversion as the zones.
        strThisMemoryLocationValue(60) = Convert.ToInt16(Output1Fade.Value.ToString, 10).ToString("X2")
        strThisMemoryLocationValue(61) = Convert.ToInt16(Output2Fade.Value.ToString, 10).ToString("X2")
        strThisMemoryLocationValue(62) = Convert.ToInt16(Output3Fade.Value.ToString, 10).ToString("X2")
        strThisMemoryLocationValue(63) = Convert.ToInt16(Output4Fade.Value.ToString, 10).ToString("X2")

        ' Each QS200 address is formatted as four hex digits and split into a high byte and a low
        ' byte, for example 300 gives "012C", stored as "01" then "2C".
        Int16Val = Convert.ToInt16(Output1QS200Address.Value.ToString, 10)
        strTemp2 = Int16Val.ToString("X4")
        strThisMemoryLocationValue(64) = strTemp2.Substring(0, 2)
        strThisMemoryLocationValue(65) = strTemp2.Substring(2, 2)

        Int16Val = Convert.ToInt16(Output2QS200Address.Value.ToString, 10)
        strTemp2 = Int16Val.ToString("X4")
        strThisMemoryLocationValue(66) = strTemp2.Substring(0, 2)
        strThisMemoryLocationValue(67) = strTemp2.Substring(2, 2)

        Int16Val = Convert.ToInt16(Output3QS200Address.Value.ToString, 10)
        strTemp2 = Int16Val.ToString("X4")
        strThisMemoryLocationValue(68) = strTemp2.Substring(0, 2)
        strThisMemoryLocationValue(69) = strTemp2.Substring(2, 2)

        Int16Val = Convert.ToInt16(Output4QS200Address.Value.ToString, 10)
        strTemp2 = Int16Val.ToString("X4")
        strThisMemoryLocationValue(70) = strTemp2.Substring(0, 2)
        strThisMemoryLocationValue(71) = strTemp2.Substring(2, 2)

        ' Relay on and off levels come from label text through ConvertPercentToDec, are parsed as
        ' decimal, and are stored as hex; the block below then reads them back and constrains
        ' them.
        strThisMemoryLocationValue(72) = Convert.ToInt16(ConvertPercentToDec(lblOP1RelayOnLevel.Text), 10).ToString("X2")
        strThisMemoryLocationValue(73) = Convert.ToInt16(ConvertPercentToDec(lblOP2RelayOnLevel.Text), 10).ToString("X2")
        strThisMemoryLocationValue(74) = Convert.ToInt16(ConvertPercentToDec(lblOP3RelayOnLevel.Text), 10).ToString("X2")
        strThisMemoryLocationValue(75) = Convert.ToInt16(ConvertPercentToDec(lblOP4RelayOnLevel.Text), 10).ToString("X2")

        strThisMemoryLocationValue(76) = Convert.ToInt16(ConvertPercentToDec(lblOP1RelayOffLevel.Text), 10).ToString("X2")
        strThisMemoryLocationValue(77) = Convert.ToInt16(ConvertPercentToDec(lblOP2RelayOffLevel.Text), 10).ToString("X2")
        strThisMemoryLocationValue(78) = Convert.ToInt16(ConvertPercentToDec(lblOP3RelayOffLevel.Text), 10).ToString("X2")
        strThisMemoryLocationValue(79) = Convert.ToInt16(ConvertPercentToDec(lblOP4RelayOffLevel.Text), 10).ToString("X2")

        'first read bytes and convert to short array
        'then round to set levels and convert to hex
        'then write back to bytes
        For ii As Int16 = 0 To 7
            ' Entries 72-79 are parsed back as hex, so index ii of the array matches entry ii +
            ' 72.
            arrOP1RelayLevels(ii) = Convert.ToInt16(strThisMemoryLocationValue(ii + 72), 16)
        Next
        For ii As Int16 = 4 To 7
            ' Off levels are clamped to 1-254.
            If (arrOP1RelayLevels(ii) > 254) Then arrOP1RelayLevels(ii) = 254
            If (arrOP1RelayLevels(ii) < 1) Then arrOP1RelayLevels(ii) = 1
        Next
        For ii As Int16 = 0 To 3
            ' On levels have a floor of 2 but no upper clamp.
            If (arrOP1RelayLevels(ii) < 2) Then arrOP1RelayLevels(ii) = 2
        Next
        For ii As Int16 = 0 To 3
            ' Forces each off level below its paired on level. For example, on 2 and off 5 becomes
            ' off 1. Because the on floor of 2 is applied first, on minus 1 is never below 1.
            If (arrOP1RelayLevels(ii) <= arrOP1RelayLevels(ii + 4)) Then arrOP1RelayLevels(ii + 4) = arrOP1RelayLevels(ii) - 1
        Next
        For ii As Int16 = 0 To 7
            arrLevelBytes(ii) = arrOP1RelayLevels(ii).ToString("X2")
        Next
        ' Writes the eight corrected levels over entries 72-79, replacing the unconstrained values
        ' set above.
        Array.Copy(arrLevelBytes, 0, strThisMemoryLocationValue, 72, 8)

        ' Everything from here on reads MisaNor.UnitMemory, so it must only run after this call
        ' succeeds.
        bolOK = GetMemoryFromUnit(False)
        If bolOK = False Then Return False

        ' The unit's type code in entry 82 is read as hex, and each case rejects protocols that
        ' code cannot use. For example, code 4 rejects Merlin and QS200, leaving only DMX. Any
        ' code not listed accepts every protocol.
        Select Case Convert.ToInt16(MisaNor.UnitMemory(82), 16)
            Case 1 'quad w/relay/qs200/dmx single channel and master
                If rbQS200.Checked = True Or rbDMX.Checked = True Then Return False
            Case 2 'quad dali/qs200/dmx single channel and master
                If rbDMX.Checked = True Or rbMerlin.Checked = True Then Return False
            Case 3 'quad dsi/qs200/dmx single channel and master
                If rbDMX.Checked = True Then Return False
            Case 4 'twin dali/qs200/dmx single channel and master
                If rbMerlin.Checked = True Or rbQS200.Checked = True Then Return False
            Case 5 'twin dsi
                If rbQS200.Checked = True Then Return False
            Case 6 'twin relay
                If rbMerlin.Checked = True Then Return False
        End Select
        ' The type code is copied from the unit rather than taken from the baseline, whose value
        ' is "FF".
        strThisMemoryLocationValue(82) = MisaNor.UnitMemory(82)
        Dim bytFirmware As Object = MisaNor.UnitMemory(114)
        ' Only when the device label shows "Not Connected" is the device-type label compared with
        ' firmware entry 114, and a mismatch fails the whole call.
        If MisaNor.lblDeviceConnected.Text = "Not Connected" Then
            If MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI" Then
                If MisaNor.UnitMemory(114) <> "02" Then Return False
            End If
            If MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay" Then
                If MisaNor.UnitMemory(114) <> "00" Then Return False
            End If
        End If
        ' The unit-type byte in entry 113 is also taken from the unit.
        strThisMemoryLocationValue(113) = MisaNor.UnitMemory(113)

        Dim strfirmware As String = MisaNor.UnitMemory(114)
        ' The unit's firmware code decides entries 114 and 83. For any code not listed, entry 114
        ' keeps the baseline "FF" and entry 83 keeps its default of "0F".
        Select Case strfirmware
            Case "03".ToString
                If MisaNor.UnitMemory(114) = "03" Then
                    strThisMemoryLocationValue(114) = "03"

                    ' Starts with four zero bits, so the result is eight bits with OP4 to OP1 as
                    ' the low four. For example, with only OP1 and OP3 set to 1-10 the string is
                    ' "00000101", which is stored as "05".
                    Dim strTempCurrentResponseBit As String = "0000"
                    If rbOP41To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP4 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP3 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP2 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP1 on ZONE
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    strThisMemoryLocationValue(83) = Convert.ToInt16(strTempCurrentResponseBit, 2).ToString("X2")
                    ' When the unit's entry 12 is "00", the response bits are replaced by "FF"
                    ' whatever the radio buttons show.
                    If MisaNor.UnitMemory(12) = "00" Then
                        strThisMemoryLocationValue(83) = "FF"
                    End If
                Else
                    strThisMemoryLocationValue(83) = "FF"
                End If
            ' Code "05" builds entry 83 with the same bit layout and the same "00" override as
            ' code "03".
            Case "05".ToString
                If MisaNor.UnitMemory(114) = "05" Then
                    strThisMemoryLocationValue(114) = "05"

                    Dim strTempCurrentResponseBit As String = "0000"
                    If rbOP41To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP4 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP3 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP2 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP1 on ZONE
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    strThisMemoryLocationValue(83) = Convert.ToInt16(strTempCurrentResponseBit, 2).ToString("X2")
                    If MisaNor.UnitMemory(12) = "00" Then strThisMemoryLocationValue(83) = "FF"
                Else
                    strThisMemoryLocationValue(83) = "FF"
                End If
            ' Code "06" never uses the response bits, so entry 83 is always "FF" here; codes "08",
            ' "0A" and "0C" below behave the same way.
            Case "06".ToString
                If MisaNor.UnitMemory(114) = "06" Then
                    strThisMemoryLocationValue(114) = "06"
                End If
                strThisMemoryLocationValue(83) = "FF"
            Case "08".ToString
                If MisaNor.UnitMemory(114) = "08" Then
                    strThisMemoryLocationValue(114) = "08"
                End If
                strThisMemoryLocationValue(83) = "FF"
            Case "0A".ToString
                If MisaNor.UnitMemory(114) = "0A" Then
                    strThisMemoryLocationValue(114) = "0A"
                End If
                strThisMemoryLocationValue(83) = "FF"
            ' Code "0B" uses the same four-bit response layout as codes "03" and "05".
            Case "0B".ToString
                If MisaNor.UnitMemory(114) = "0B" Then
                    strThisMemoryLocationValue(114) = "0B"

                    Dim strTempCurrentResponseBit As String = "0000"
                    If rbOP41To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP4 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP3 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP2 Zone
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "1" 'OP1 on ZONE
                    Else
                        strTempCurrentResponseBit = strTempCurrentResponseBit & "0"
                    End If
                    strThisMemoryLocationValue(83) = Convert.ToInt16(strTempCurrentResponseBit, 2).ToString("X2")
                    If MisaNor.UnitMemory(12) = "00" Then strThisMemoryLocationValue(83) = "FF"
                Else
                    strThisMemoryLocationValue(83) = "FF"
                End If
            Case "0C".ToString
                If MisaNor.UnitMemory(114) = "0C" Then
                    strThisMemoryLocationValue(114) = "0C"
                End If
                strThisMemoryLocationValue(83) = "FF"
        End Select
        ' Minimum and maximum levels are stored inverted, as 255 minus the scroll bar value. For
        ' example, a value of 55 gives 200, stored as "C8".
        strThisMemoryLocationValue(84) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
        strThisMemoryLocationValue(88) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")

        'if detect match between chan 1 settings are on, then make all the op settings the same
        If chk_ForceMatchChan1.Checked = False Then
            ' When the match box is unchecked, each output uses its own scroll bars. In the Else
            ' branch, outputs 2-4 copy OP1's inverted minimum and maximum into entries 85-87 and
            ' 89-91.
            strThisMemoryLocationValue(85) = (255 - vsb_MinLevel_OP2.Value).ToString("X2")
            strThisMemoryLocationValue(89) = (255 - vsb_MaxLevel_OP2.Value).ToString("X2")
            strThisMemoryLocationValue(86) = (255 - vsb_MinLevel_OP3.Value).ToString("X2")
            strThisMemoryLocationValue(90) = (255 - vsb_MaxLevel_OP3.Value).ToString("X2")
            strThisMemoryLocationValue(87) = (255 - vsb_MinLevel_OP4.Value).ToString("X2")
            strThisMemoryLocationValue(91) = (255 - vsb_MaxLevel_OP4.Value).ToString("X2")
        Else
            strThisMemoryLocationValue(85) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
            strThisMemoryLocationValue(89) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")
            strThisMemoryLocationValue(86) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
            strThisMemoryLocationValue(90) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")
            strThisMemoryLocationValue(87) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
            strThisMemoryLocationValue(91) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")
        End If

        ' The table is published only on this success path.
        MisaNor.DisplayMemory = strThisMemoryLocationValue 'pass data back to main UI
        Return True
    End Function

    ''' <summary>
    ''' Returns a 128-entry array of two-digit hex strings. The six flags choose only entry 114, and
    ''' LoadDataToScreen also pushes the table to the controls through LoadData before returning.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, ByVal bolRelay As Boolean, ByVal bolDSI As Boolean, ByVal bolQuad As Boolean, ByVal bolTwin As Boolean, ByVal bol4ChanRelay As Boolean, ByVal bolTwinFluorescent As Boolean) As Array

        Dim strThisMemoryLocationValue(127) As String
        'setFactory defaults
        For ii = 0 To 127
            ' Every entry starts as "FF", so any entry not assigned below, such as 4-10, 92-111 or
            ' 113, stays "FF".
            strThisMemoryLocationValue(ii) = "FF"
        Next
        ' Entries 0-3 are fixed. GetData never overwrites them.
        strThisMemoryLocationValue(0) = "01"
        strThisMemoryLocationValue(1) = "30"
        strThisMemoryLocationValue(2) = "31"
        strThisMemoryLocationValue(3) = "6D"

        Dim strFirmware As String = MisaNor.lblDeviceVersion.Text
        Try
            strFirmware = strFirmware.Substring(0, strFirmware.IndexOf("-"))
        Catch ex As Exception

        End Try

        ' "0F" has all four output bits set, which is the value GetData produces when no disable
        ' box is checked.
        strThisMemoryLocationValue(11) = "0F" 'disable outputs
        strThisMemoryLocationValue(12) = "01"
        strThisMemoryLocationValue(13) = "00"
        strThisMemoryLocationValue(14) = "01" 'firmware version
        strThisMemoryLocationValue(15) = "01" 'qty unit

        'output channel levels
        strThisMemoryLocationValue(16) = "FF"
        ' Each channel's eight scene defaults repeat the same pattern: FF, A3, 4C, 12, then FF,
        ' A3, 4C, 10.
        strThisMemoryLocationValue(17) = "A3"
        strThisMemoryLocationValue(18) = "4C"
        strThisMemoryLocationValue(19) = "12"

        strThisMemoryLocationValue(20) = "FF"
        strThisMemoryLocationValue(21) = "A3"
        strThisMemoryLocationValue(22) = "4C"
        strThisMemoryLocationValue(23) = "10"

        strThisMemoryLocationValue(24) = "FF"
        strThisMemoryLocationValue(25) = "A3"
        strThisMemoryLocationValue(26) = "4C"
        strThisMemoryLocationValue(27) = "12"

        strThisMemoryLocationValue(28) = "FF"
        strThisMemoryLocationValue(29) = "A3"
        strThisMemoryLocationValue(30) = "4C"
        strThisMemoryLocationValue(31) = "10"

        strThisMemoryLocationValue(32) = "FF"
        strThisMemoryLocationValue(33) = "A3"
        strThisMemoryLocationValue(34) = "4C"
        strThisMemoryLocationValue(35) = "12"

        strThisMemoryLocationValue(36) = "FF"
        strThisMemoryLocationValue(37) = "A3"
        strThisMemoryLocationValue(38) = "4C"
        strThisMemoryLocationValue(39) = "10"

        strThisMemoryLocationValue(40) = "FF"
        strThisMemoryLocationValue(41) = "A3"
        strThisMemoryLocationValue(42) = "4C"
        strThisMemoryLocationValue(43) = "12"

        strThisMemoryLocationValue(44) = "FF"
        strThisMemoryLocationValue(45) = "A3"
        strThisMemoryLocationValue(46) = "4C"
        strThisMemoryLocationValue(47) = "10"

        'output channel master and single channel for merlin
        strThisMemoryLocationValue(48) = "03"
        ' Entries 48-51 default to "03" and zones 52-55 to "01". Channels 56-59 default to "00",
        ' "02", "03", "04"; GetData writes "00" for channel 1 when the master box is unchecked.
        strThisMemoryLocationValue(49) = "03"
        strThisMemoryLocationValue(50) = "03"
        strThisMemoryLocationValue(51) = "03"
        strThisMemoryLocationValue(52) = "01"
        strThisMemoryLocationValue(53) = "01"
        strThisMemoryLocationValue(54) = "01"
        strThisMemoryLocationValue(55) = "01"
        strThisMemoryLocationValue(56) = "00"
        strThisMemoryLocationValue(57) = "02"
        strThisMemoryLocationValue(58) = "03"
        strThisMemoryLocationValue(59) = "04"


        'output channels fade time
        strThisMemoryLocationValue(60) = "04"
        strThisMemoryLocationValue(61) = "04"
        strThisMemoryLocationValue(62) = "04"
        strThisMemoryLocationValue(63) = "04"
        ' The default QS200 addresses are 1 to 4, each stored as a high and low byte pair, in the
        ' same layout GetData uses.
        strThisMemoryLocationValue(64) = "00" 'OP1 QS200 address MSB
        strThisMemoryLocationValue(65) = "01"
        strThisMemoryLocationValue(66) = "00"
        strThisMemoryLocationValue(67) = "02"
        strThisMemoryLocationValue(68) = "00"
        strThisMemoryLocationValue(69) = "03"
        strThisMemoryLocationValue(70) = "00"
        strThisMemoryLocationValue(71) = "04" 'OP4 QS200 address LSB

        ' The default on level of 02 and off level of 01 equal the floors that GetData enforces on
        ' entries 72-79.
        strThisMemoryLocationValue(72) = "02" 'Op1 minimum ON level
        strThisMemoryLocationValue(73) = "02" 'OP2 
        strThisMemoryLocationValue(74) = "02" 'OP3
        strThisMemoryLocationValue(75) = "02" 'OP4
        strThisMemoryLocationValue(76) = "01" 'OP1 minimum OFF level
        strThisMemoryLocationValue(77) = "01"
        strThisMemoryLocationValue(78) = "01"
        strThisMemoryLocationValue(79) = "01"
        strThisMemoryLocationValue(80) = "11"
        strThisMemoryLocationValue(81) = "11"

        strThisMemoryLocationValue(82) = "FF" 'type/qty of unit
        strThisMemoryLocationValue(83) = "0F" 'current response state
        strThisMemoryLocationValue(84) = "00" 'OP1 Min level
        strThisMemoryLocationValue(85) = "00" 'OP2 Min level
        strThisMemoryLocationValue(86) = "00" 'OP3 Min level
        strThisMemoryLocationValue(87) = "00" 'OP4 Min level
        strThisMemoryLocationValue(88) = "FF" 'OP1 Max level
        strThisMemoryLocationValue(89) = "FF" 'OP2 Max level
        strThisMemoryLocationValue(90) = "FF" 'OP3 Max level
        strThisMemoryLocationValue(91) = "FF" 'OP4 Max level

        strThisMemoryLocationValue(112) = "AA" 'Location of QS232 expansion cards (0=no QS232 boards , 1=QS232 board is installed, FF=don't care) bits 0-7 = QS232(0-7)

        ' Builds a six-character key from the flags in parameter order, with bolRelay leftmost.
        ' For example, bolQuad alone gives "001000".
        Dim strTempUnitType As String = ""
        If bolRelay = True Then
            strTempUnitType = strTempUnitType & "1"
        Else
            strTempUnitType = strTempUnitType & "0"
        End If
        If bolDSI = True Then
            strTempUnitType = strTempUnitType & "1"
        Else
            strTempUnitType = strTempUnitType & "0"
        End If
        If bolQuad = True Then
            strTempUnitType = strTempUnitType & "1"
        Else
            strTempUnitType = strTempUnitType & "0"
        End If
        If bolTwin = True Then
            strTempUnitType = strTempUnitType & "1"
        Else
            strTempUnitType = strTempUnitType & "0"
        End If
        If bol4ChanRelay = True Then
            strTempUnitType = strTempUnitType & "1"
        Else
            strTempUnitType = strTempUnitType & "0"
        End If
        If bolTwinFluorescent = True Then
            strTempUnitType = strTempUnitType & "1"
        Else
            strTempUnitType = strTempUnitType & "0"
        End If
        ' Exact keys pick a code directly. Case Else applies the flags in order, so later ones
        ' win: "010100" first sets "02", then bolTwin overwrites it with "0B". With every flag
        ' False, entry 114 stays "FF".
        Select Case strTempUnitType
            Case "001000".ToString
                strThisMemoryLocationValue(114) = "05" '"QUAD FLUOR DALI"
            Case "000100".ToString
                strThisMemoryLocationValue(114) = "0B" '"TWIN FLUOR DALI"
            Case "011010".ToString
                strThisMemoryLocationValue(114) = "06" '"QUAD FLUOR 1-10"
            Case "010111".ToString
                strThisMemoryLocationValue(114) = "02" '"QUAD FLUOR DSI"
            Case "101010".ToString 'multiple boxes
                strThisMemoryLocationValue(114) = "0C" '"QUAD CFL 10V"
            Case "100101".ToString 'multiple boxes
                strThisMemoryLocationValue(114) = "08" '"QUAD CFL DSI"
            Case Else
                If bolRelay = True Then strThisMemoryLocationValue(114) = "00" '"QUAD RELAY"
                If bolDSI = True Then strThisMemoryLocationValue(114) = "02" '"DSI"
                If bolQuad = True Then
                    If bol4ChanRelay = True Then
                        If bolTwinFluorescent = True Then
                            strThisMemoryLocationValue(114) = "08" '"DSI" 
                        Else
                            strThisMemoryLocationValue(114) = "0C" '1-10
                        End If
                    Else
                        strThisMemoryLocationValue(114) = "05" ' "DALI"
                    End If
                End If
                If bolTwin = True Then strThisMemoryLocationValue(114) = "0B" '1-10
        End Select

        Dim strTemp As String = strThisMemoryLocationValue(114)

        ' The same array is loaded to the screen and returned, so both see identical values.
        If LoadDataToScreen = True Then LoadData(strThisMemoryLocationValue)

        Return strThisMemoryLocationValue
    End Function

    ''' <summary>
    ''' Picks at most one type flag from UnitMemory(113): "09" sets relay, "0A" DSI, "04" quad and
    ''' "10" twin. Any other code passes all flags False, leaving entry 114 as "FF". The last two
    ''' flags are always False.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)

        Dim bolRelay As Boolean = False
        Dim bolDSI As Boolean = False
        Dim bolQuad As Boolean = False
        Dim bolTwin As Boolean = False
        Dim bol4ChanRelay As Boolean = False

        Dim bolOP1A_Relay As Boolean = False
        Dim bolOP1B_Relay As Boolean = False
        Dim bolOP1A_DSI As Boolean = False

        Dim str As Object = MisaNor.UnitMemory(113)
        If MisaNor.UnitMemory(113) = "09" Then 'quad relay, dsi, fluor, cfl-1-10
            bolRelay = True
            ' The output radio states are read before SetFactoryDefaults reloads the screen, and
            ' are re-applied after it. These two flags can only become True for code "09", and the
            ' DSI flag only for code "0A".
            If rbOP1Relay.Checked = True Then bolOP1A_Relay = True
            If rbOP2Relay.Checked = True Then bolOP1B_Relay = True
        End If
        If MisaNor.UnitMemory(113) = "0A" Then 'quad dsi
            bolDSI = True
            If rbOP1_DSI.Checked = True Then bolOP1A_DSI = True
        End If
        If MisaNor.UnitMemory(113) = "04" Then  'quad relay
            bolQuad = True
        End If
        If MisaNor.UnitMemory(113) = "10" Then 'Twin
            bolTwin = True
        End If
        SetFactoryDefaults(True, bolRelay, bolDSI, bolQuad, bolTwin, bol4ChanRelay, False)
        ' When a flag is False, the 1-10 or DALI alternative is checked, so for other unit codes
        ' the outputs always end on 1-10 and DALI regardless of their earlier state.
        If bolOP1A_Relay = True Then
            rbOP1Relay.Checked = True
        Else
            rbOP11To10.Checked = True
        End If
        If bolOP1B_Relay = True Then
            rbOP2Relay.Checked = True
        Else
            rbOP21To10.Checked = True
        End If
        If bolOP1A_DSI = True Then
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If
        ' Addresses run consecutively from intNextChannelNumber and are capped at 255. For
        ' example, 254 gives OP1 254, OP2 255, and OP3 and OP4 both 255.
        If intNextChannelNumber > 255 Then
            Output1QS200Address.Value = 255
        Else
            Output1QS200Address.Value = intNextChannelNumber
        End If
        If intNextChannelNumber > 254 Then
            Output2QS200Address.Value = 255
        Else
            Output2QS200Address.Value = intNextChannelNumber + 1
        End If
        ' Outputs 3 and 4 are only renumbered when UnitMemory(113) is "04"; otherwise they keep
        ' whatever value they held.
        If bolQuad = True Then
            If intNextChannelNumber > 253 Then
                Output3QS200Address.Value = 255
            Else
                Output3QS200Address.Value = intNextChannelNumber + 2
            End If
        End If
        If bolQuad = True Then
            If intNextChannelNumber > 252 Then
                Output4QS200Address.Value = 255
            Else
                Output4QS200Address.Value = intNextChannelNumber + 3
            End If
        End If
    End Sub


    ''' <summary>
    ''' Acts only when this button becomes checked, so the handler that fires as the button is
    ''' unchecked changes nothing. QS200 shows the same group boxes as DMX and differs only in the
    ''' name passed to SetupTabs.
    ''' </summary>
    Private Sub rbQS200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbQS200.CheckedChanged
        If rbQS200.Checked = True Then
            gbOutput1Merlin.Visible = False
            gbOutput2Merlin.Visible = False
            gbOutput3Merlin.Visible = False
            gbOutput4Merlin.Visible = False

            gbOutput1QS200.Visible = True
            gbOutput2QS200.Visible = True
            gbOutput3QS200.Visible = True
            gbOutput4QS200.Visible = True
            SetupTabs("QS200")
            Dim visible As Object = MisaNor.cmdNextUnit.Visible
            MisaNor.cmdNextUnit.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the Merlin group boxes instead of the QS200 ones and passes "Merlin" to SetupTabs.
    ''' Like the other two handlers, it hides the next-unit button on the main form.
    ''' </summary>
    Private Sub rbMerlin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMerlin.CheckedChanged
        If rbMerlin.Checked = True Then
            gbOutput1Merlin.Visible = True
            gbOutput2Merlin.Visible = True
            gbOutput3Merlin.Visible = True
            gbOutput4Merlin.Visible = True

            gbOutput1QS200.Visible = False
            gbOutput2QS200.Visible = False
            gbOutput3QS200.Visible = False
            gbOutput4QS200.Visible = False
            SetupTabs("Merlin")
            MisaNor.cmdNextUnit.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Same layout as the QS200 handler, but passes "DMX" to SetupTabs so the tab setup can tell
    ''' the two protocols apart.
    ''' </summary>
    Private Sub rbDMX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDMX.CheckedChanged
        If rbDMX.Checked = True Then
            gbOutput1Merlin.Visible = False
            gbOutput2Merlin.Visible = False
            gbOutput3Merlin.Visible = False
            gbOutput4Merlin.Visible = False

            gbOutput1QS200.Visible = True
            gbOutput2QS200.Visible = True
            gbOutput3QS200.Visible = True
            gbOutput4QS200.Visible = True
            SetupTabs("DMX")
            Dim visible As Object = MisaNor.cmdNextUnit.Visible
            MisaNor.cmdNextUnit.Visible = False
        End If
    End Sub

End Class
