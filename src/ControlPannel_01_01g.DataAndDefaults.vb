' Builds a 128-entry memory image, one two-digit hexadecimal string per slot, from the panel's
' settings, and produces factory-default images by device type. GetData starts from a
' SetFactoryDefaults image and overwrites slots from the checkboxes, radio buttons, numeric inputs
' and scene-level fields. It then reads the unit through GetMemoryFromUnit, rejects protocol
' choices that the unit's byte 82 rules out, and publishes the image to MisaNor.DisplayMemory.
' SetupNextUnit picks default flags from the unit's slot 113, lets SetFactoryDefaults load them
' onto the screen, then restores output choices and assigns consecutive QS200 addresses.
' MisaNor.UnitMemory is the shared source of the unit's current bytes.
Imports System.Math


Partial Public Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl



    ''' <summary>
    ''' Returns False without touching MisaNor.DisplayMemory when the unit cannot be read, when the
    ''' selected protocol conflicts with the unit's capability byte, or when the disconnected type
    ''' label disagrees with slot 114; otherwise it stores the new image and returns True.
    ''' </summary>
    Public Function GetData() As Boolean
        Dim bolUnit As Boolean

        ' Slots not assigned below keep their SetFactoryDefaults values: 48-51 stay "03", 80-81
        ' stay "11", 112 stays "AA", and every other unassigned slot stays "FF".
        Dim strNewMemory(127) As String
        'Clear the memory array
        strNewMemory = SetFactoryDefaults(False, False, False, False, False, False, False)

        'When this is called, it is populating the memory array strNewMemory
        'From Unit Information Tab
        'Declare Memory Variables and Objects
        Dim strBinary As String

        'Define Network Enables
        'don't forget these are always logically inversed!!!

        If chk_DisableOuput_1.Checked Then strBinary = "0" Else strBinary = "1"
        ' Each later output is prepended, so output 1 ends up as the least significant bit. With
        ' outputs 1 and 3 disabled the string grows "0", "10", "010", "1010", giving 10 and slot
        ' 11 "0A".
        If chk_DisableOuput_2.Checked Then strBinary = "0" & strBinary Else strBinary = "1" & strBinary
        If chk_DisableOuput_3.Checked Then strBinary = "0" & strBinary Else strBinary = "1" & strBinary
        If chk_DisableOuput_4.Checked Then strBinary = "0" & strBinary Else strBinary = "1" & strBinary
        Dim intDec As Int16 = Convert.ToInt16(strBinary, 2)

        'Network Enable
        strBinary = intDec.ToString("X2")
        ' Always two digits here, because four bits give at most 15, written as "0F".
        strNewMemory(11) = strBinary


        ' If none of the three protocol buttons is checked, slot 12 keeps its default "01".
        If rbMerlin.Checked Then
            strNewMemory(12) = "00"
        End If
        If rbQS200.Checked Then
            strNewMemory(12) = "01"
        End If
        If rbDMX.Checked Then
            strNewMemory(12) = "02"
        End If


        If rbOP2_DSI.Checked Then
            strNewMemory(13) = "00"
        Else
            strNewMemory(13) = "01"
        End If


        ' Both slots are forced to "00", replacing the defaults of "01".
        strNewMemory(14) = "00"
        strNewMemory(15) = "00"

        ' Eight scene levels per output, in consecutive blocks: output n uses slots 16+8(n-1) to
        ' 23+8(n-1). The strings are copied as they are, with no formatting.
        strNewMemory(16) = strChan1Scene1Level
        strNewMemory(17) = strChan1Scene2Level
        strNewMemory(18) = strChan1Scene3Level
        strNewMemory(19) = strChan1Scene4Level
        strNewMemory(20) = strChan1Scene5Level
        strNewMemory(21) = strChan1Scene6Level
        strNewMemory(22) = strChan1Scene7Level
        strNewMemory(23) = strChan1Scene8Level

        strNewMemory(24) = strChan2Scene1Level
        strNewMemory(25) = strChan2Scene2Level
        strNewMemory(26) = strChan2Scene3Level
        strNewMemory(27) = strChan2Scene4Level
        strNewMemory(28) = strChan2Scene5Level
        strNewMemory(29) = strChan2Scene6Level
        strNewMemory(30) = strChan2Scene7Level
        strNewMemory(31) = strChan2Scene8Level

        strNewMemory(32) = strChan3Scene1Level
        strNewMemory(33) = strChan3Scene2Level
        strNewMemory(34) = strChan3Scene3Level
        strNewMemory(35) = strChan3Scene4Level
        strNewMemory(36) = strChan3Scene5Level
        strNewMemory(37) = strChan3Scene6Level
        strNewMemory(38) = strChan3Scene7Level
        strNewMemory(39) = strChan3Scene8Level

        strNewMemory(40) = strChan4Scene1Level
        strNewMemory(41) = strChan4Scene2Level
        strNewMemory(42) = strChan4Scene3Level
        strNewMemory(43) = strChan4Scene4Level
        strNewMemory(44) = strChan4Scene5Level
        strNewMemory(45) = strChan4Scene6Level
        strNewMemory(46) = strChan4Scene7Level
        strNewMemory(47) = strChan4Scene8Level


        'Output1ValuesQS200
        'Zone Number Value
        strNewMemory(52) = (Convert.ToInt16(Output1Zone.Value(), 10).ToString("X2"))
        ' Each zone value is read as a decimal number and written as at least two uppercase hex
        ' digits, so 12 becomes "0C".
        strNewMemory(53) = (Convert.ToInt16(Output2Zone.Value(), 10).ToString("X2"))
        strNewMemory(54) = (Convert.ToInt16(Output3Zone.Value(), 10).ToString("X2"))
        strNewMemory(55) = (Convert.ToInt16(Output4Zone.Value(), 10).ToString("X2"))

        ' A channel of 1 is kept only when that output's Master box is checked; otherwise it is
        ' stored as "00", the same value the defaults give output 1.
        strNewMemory(56) = Convert.ToInt16(Output1Channel.Value(), 10).ToString("X2")
        If (strNewMemory(56) = "01") And Not Output1Master.Checked Then strNewMemory(56) = "00"
        strNewMemory(57) = Convert.ToInt16(Output2Channel.Value(), 10).ToString("X2")
        If (strNewMemory(57) = "01") And Not Output2Master.Checked Then strNewMemory(57) = "00"
        strNewMemory(58) = Convert.ToInt16(Output3Channel.Value(), 10).ToString("X2")
        If (strNewMemory(58) = "01") And Not Output3Master.Checked Then strNewMemory(58) = "00"
        strNewMemory(59) = Convert.ToInt16(Output4Channel.Value(), 10).ToString("X2")
        If (strNewMemory(59) = "01") And Not Output4Master.Checked Then strNewMemory(59) = "00"

        'Add Fade Values in here.
        strNewMemory(60) = Convert.ToInt16(Output1Fade.Value(), 10).ToString("X2")
        ' Fade values use the same decimal-to-hex conversion as the zones, one slot per output in
        ' slots 60-63.
        strNewMemory(61) = Convert.ToInt16(Output2Fade.Value(), 10).ToString("X2")
        strNewMemory(62) = Convert.ToInt16(Output3Fade.Value(), 10).ToString("X2")
        strNewMemory(63) = Convert.ToInt16(Output4Fade.Value(), 10).ToString("X2")

        '64 H

        Dim strOutQS200Address As String

        ' The address is padded to four hex digits and split into a high byte and a low byte, so
        ' 300 becomes "012C", stored as "01" then "2C".
        strOutQS200Address = (Convert.ToInt16(Output1QS200Address.Value(), 10).ToString("X4"))
        strNewMemory(64) = strOutQS200Address.Substring(0, 2)
        strNewMemory(65) = strOutQS200Address.Substring(2, 2)

        strOutQS200Address = (Convert.ToInt16(Output2QS200Address.Value(), 10).ToString("X4"))
        strNewMemory(66) = strOutQS200Address.Substring(0, 2)
        strNewMemory(67) = strOutQS200Address.Substring(2, 2)

        strOutQS200Address = (Convert.ToInt16(Output3QS200Address.Value(), 10).ToString("X4"))
        strNewMemory(68) = strOutQS200Address.Substring(0, 2)
        strNewMemory(69) = strOutQS200Address.Substring(2, 2)

        strOutQS200Address = (Convert.ToInt16(Output4QS200Address.Value(), 10).ToString("X4"))
        strNewMemory(70) = strOutQS200Address.Substring(0, 2)
        strNewMemory(71) = strOutQS200Address.Substring(2, 2)



        'Relay Settings
        strNewMemory(72) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP1RelayOnLevel.Text)), 10).ToString("X2"))
        ' The label text is parsed as an integer percentage, passed through ConvertPercentToDec,
        ' and stored as hex. On levels go to slots 72-75 and off levels to 76-79, output 1 first.
        strNewMemory(73) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP2RelayOnLevel.Text)), 10).ToString("X2"))
        strNewMemory(74) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP3RelayOnLevel.Text)), 10).ToString("X2"))
        strNewMemory(75) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP4RelayOnLevel.Text)), 10).ToString("X2"))

        strNewMemory(76) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP1RelayOffLevel.Text)), 10).ToString("X2"))
        strNewMemory(77) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP2RelayOffLevel.Text)), 10).ToString("X2"))
        strNewMemory(78) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP3RelayOffLevel.Text)), 10).ToString("X2"))
        strNewMemory(79) = (Convert.ToInt16(ConvertPercentToDec(CInt(lblOP4RelayOffLevel.Text)), 10).ToString("X2"))

        ' When an output's on and off levels both come out as "FF", the off level becomes "FE", so
        ' the two levels never both read "FF".
        If (strNewMemory(72) = "FF") And (strNewMemory(76) = "FF") Then strNewMemory(76) = "FE"
        If (strNewMemory(73) = "FF") And (strNewMemory(77) = "FF") Then strNewMemory(77) = "FE"
        If (strNewMemory(74) = "FF") And (strNewMemory(78) = "FF") Then strNewMemory(78) = "FE"
        If (strNewMemory(75) = "FF") And (strNewMemory(79) = "FF") Then strNewMemory(79) = "FE"

        'We don't need to write any colour change information - we'll take that off the unit from the load.

        'Next we check to see if the connected unit matches the data in the memory:
        'If it's got an error retrun the error
        bolUnit = GetMemoryFromUnit(False)
        ' The remaining checks need the unit's memory in MisaNor.UnitMemory, so a failed read ends
        ' the method before anything is published.
        If bolUnit = False Then
            Return False
        End If
        'If it's the wrong type of unit, return the error.
        Select Case Convert.ToInt16(MisaNor.UnitMemory(82), 16)
            ' Slot 82 of the unit is parsed as hex. Each case rejects the protocol buttons its
            ' code tests, whatever its trailing comment names. Values outside 1-6 skip the check
            ' entirely.
            Case 1 'Device is QS200 Enabled
                'Check they have not accidentally selected merlin or basic DMX
                If rbQS200.Checked = True Or rbDMX.Checked = True Then Return False
            Case 2 'Device is DMX Enabled
                'Check they have not accidentally selected merlin or qs200
                If rbDMX.Checked = True Or rbMerlin.Checked = True Then Return False
            Case 3 'Device is Basic DMX only
                'Check they have nto accidentally selected any
                If rbDMX.Checked = True Then Return False
            Case 4 'Device is Merlin Enabled
                'Check they have not accidentally selected QS200 or DMX
                If rbMerlin.Checked = True Or rbQS200.Checked = True Then Return False
            Case 5 'Device is QS200 only
                'Check they have not accidentally selected Merlin
                If rbQS200.Checked = True Then Return False
            Case 6 'Device is Merlin only
                'Check they have not accidentally selected QS200
                If rbMerlin.Checked = True Then Return False
        End Select
        ' The capability byte is copied from the unit rather than taken from the panel.
        strNewMemory(82) = MisaNor.UnitMemory(82)


        Dim strNextIdentifier = MisaNor.UnitMemory(114)
        ' These type-label checks run only while the label reads "Not Connected". They reject a
        ' mismatch between the displayed type and the unit's slot 114.
        If MisaNor.lblDeviceConnected.Text = "Not Connected" Then
            If (MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI") AndAlso (MisaNor.UnitMemory(114) <> "02") Then Return False
            If (MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay") AndAlso (MisaNor.UnitMemory(114) <> "00") Then Return False
        End If
        ' Slot 113 is copied from the unit unchanged. SetupNextUnit uses this slot to choose
        ' default flags.
        strNewMemory(113) = MisaNor.UnitMemory(113)
        Dim strIdentifier As String = MisaNor.UnitMemory(114)

        Dim strIdentifierName As String = MisaNor.UnitMemory(114)
        ' Slot 114 is copied only for the identifiers listed. For any other value, slots 114 and
        ' 83 keep the default "FF".
        Select Case strIdentifierName
            Case "03"       'Twin DSI/DALI
                If (MisaNor.UnitMemory(114) = "03") Then
                    strNewMemory(114) = "03"
                    Dim strRelaySettings As String = "0000"

                    ' A "0000" prefix and then one bit per output, from output 4 down to output 1,
                    ' so output 1 is the least significant bit. A bit is 1 when that output's 1-10
                    ' button is checked.
                    If rbOP41To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP31To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP21To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP11To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"

                    ' With outputs 1 and 3 set to 1-10, the string is "00000101", which gives 5
                    ' and then "05".
                    strNewMemory(83) = (Convert.ToInt16(strRelaySettings, 2).ToString("X2"))
                    ' When the unit's protocol slot 12 holds "00", the bitmask is discarded and
                    ' slot 83 becomes "FF".
                    If MisaNor.UnitMemory(12) = "00" Then strNewMemory(83) = "FF"
                Else
                    strNewMemory(83) = "FF"
                End If
            Case "05"       'Twin 1-10/Relay
                If (MisaNor.UnitMemory(114) = "05") Then
                    strNewMemory(114) = "05"
                    Dim strRelaySettings As String = "0000"
                    If rbOP41To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP31To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP21To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP11To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"

                    strNewMemory(83) = (Convert.ToInt16(strRelaySettings, 2).ToString("X2"))
                    If MisaNor.UnitMemory(12) = "00" Then strNewMemory(83) = "FF"
                Else
                    strNewMemory(83) = "FF"
                End If

            ' The single-channel, fluorescent and quad types never build a bitmask; slot 83 is
            ' always "FF" for them.
            Case "06"       'One Channel DSI/DALI QS200
                If (MisaNor.UnitMemory(114) = "06") Then
                    strNewMemory(114) = "06"
                End If
                strNewMemory(83) = "FF"

            Case "08"       'One Channel 1-10/Relay QS200
                If (MisaNor.UnitMemory(114) = "08") Then
                    strNewMemory(114) = "08"
                End If
                strNewMemory(83) = "FF"

            Case "0A"       '2 Channel Fluorescent/Relay
                If (MisaNor.UnitMemory(114) = "0A") Then
                    strNewMemory(114) = "0A"
                End If
                strNewMemory(83) = "FF"

            Case "0B"   'Twin RGB
                If (MisaNor.UnitMemory(114) = "0B") Then
                    strNewMemory(114) = "0B"
                    Dim strRelaySettings As String = "0000"
                    If rbOP41To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP31To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP21To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"
                    If rbOP11To10.Checked Then strRelaySettings = strRelaySettings & "1" Else strRelaySettings = strRelaySettings & "0"

                    strNewMemory(83) = (Convert.ToInt16(strRelaySettings, 2).ToString("X2"))
                    If MisaNor.UnitMemory(12) = "00" Then strNewMemory(83) = "FF"
                Else
                    strNewMemory(83) = "FF"
                End If

            Case "0C"       'Quad Merlin
                If (MisaNor.UnitMemory(114) = "0C") Then
                    strNewMemory(114) = "0C"
                    'here we can make an assumption - if it is not the mercury twin style they are programing,
                    'it must be a merlin.  All relays are on by default there.
                End If
                strNewMemory(83) = "FF"
        End Select



        ' The finished image is published only after every check has passed.
        MisaNor.DisplayMemory = strNewMemory
        Return True
    End Function

    ''' <summary>
    ''' Returns the default image as an Array, and shows it on the panel only when LoadDataToScreen
    ''' is True. The flags are tested in order bolRelay, bolDSI, bolQuad, bolTwin, so a later flag
    ''' overwrites slot 114. bolTwin therefore wins over all the others, and with no flag set, slot
    ''' 114 stays "FF".
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, ByVal bolRelay As Boolean, _
    ByVal bolDSI As Boolean, ByVal bolQuad As Boolean, ByVal bolTwin As Boolean, ByVal bol4ChanRelay As Boolean, _
    ByVal bolTwinFluorescent As Boolean) As Array
        'Top 16 bytes are checksum and device type, types are -:
        '00 = Merlin
        '01 = QS200
        '02 = DMX

        '113 = 04 firmware version.
        Dim memString(127) As String 'Memory Variable
        ' Every slot starts at "FF", so any slot not assigned below reads "FF".
        For a As Integer = 0 To 127
            memString(a) = "FF"
        Next
        memString(0) = "01"

        memString(1) = "30" '0
        memString(2) = "31" '1
        memString(3) = "67" 'g

        Dim strDeviceVersion As String
        '2 is the revision number
        strDeviceVersion = MisaNor.lblDeviceVersion.Text
        'Letter is the firmware version
        Try
            strDeviceVersion = strDeviceVersion.Substring(0, strDeviceVersion.IndexOf("-"))
        Catch ex As Exception
        End Try

        ' "0F" sets all four network-enable bits to 1, which means no output is disabled, because
        ' GetData writes a 0 for each disabled output.
        memString(11) = "0F"
        memString(12) = "01"
        memString(13) = "00"
        memString(14) = "01" 'Network Switch ADDRESS (Controls what the switch is set to, default is geographic)
        memString(15) = "01" 'Network Zone ADDRESS (Controls what the switch is set to, default is geographic)

        ' Each output gets the same eight-byte scene pattern, one row per four scenes.
        memString(16) = "FF" : memString(17) = "A3" : memString(18) = "4C" : memString(19) = "12"
        memString(20) = "FF" : memString(21) = "A3" : memString(22) = "4C" : memString(23) = "10"
        memString(24) = "FF" : memString(25) = "A3" : memString(26) = "4C" : memString(27) = "12"
        memString(28) = "FF" : memString(29) = "A3" : memString(30) = "4C" : memString(31) = "10"
        memString(32) = "FF" : memString(33) = "A3" : memString(34) = "4C" : memString(35) = "12"
        memString(36) = "FF" : memString(37) = "A3" : memString(38) = "4C" : memString(39) = "10"
        memString(40) = "FF" : memString(41) = "A3" : memString(42) = "4C" : memString(43) = "12"
        memString(44) = "FF" : memString(45) = "A3" : memString(46) = "4C" : memString(47) = "10"

        memString(48) = "03" : memString(49) = "03" : memString(50) = "03" : memString(51) = "03"  'COLOUR CHANGE TIME
        'OUTPUT DEFINES
        memString(52) = "01" : memString(53) = "01" : memString(54) = "01" : memString(55) = "01" 'ZONE
        ' Output 1's channel defaults to "00"; outputs 2-4 get 2, 3 and 4.
        memString(56) = "00" : memString(57) = "02" : memString(58) = "03" : memString(59) = "04" 'CHANNEL

        memString(60) = "04" : memString(61) = "04" : memString(62) = "04" : memString(63) = "04"


        memString(64) = "00" : memString(65) = "01" 'Output 1 Address H
        memString(66) = "00" : memString(67) = "02"
        memString(68) = "00" : memString(69) = "03" 'Output 3 Address H
        memString(70) = "00" : memString(71) = "04"


        memString(72) = "01" : memString(73) = "01" : memString(74) = "01" : memString(75) = "01"
        memString(76) = "01" : memString(77) = "01" : memString(78) = "01" : memString(79) = "01"

        memString(80) = "11" '80 Device Type: H
        memString(81) = "11"

        memString(112) = "AA" 'Check for bootloader communications
        ' GetData calls this with every flag False, so its base image always has slot 114 at "FF"
        ' before the type switch.
        If bolRelay = True Then
            memString(114) = "00"
        End If
        If bolDSI = True Then
            memString(114) = "02"
        End If
        If bolQuad = True Then
            ' bolTwinFluorescent matters only when bolQuad and bol4ChanRelay are both set: the
            ' result is "08" if it is True and "0C" if not. bolQuad without bol4ChanRelay gives
            ' "05".
            If bol4ChanRelay = True Then
                If bolTwinFluorescent Then
                    memString(114) = "08"
                Else
                    memString(114) = "0C"
                End If
            Else
                memString(114) = "05"
            End If
        End If
        If bolTwin = True Then
            memString(114) = "0B"
        End If
        Dim strWasteFiller = memString(114)
        ' LoadData receives the image before it is returned, so the panel shows the defaults when
        ' this is called with True.
        If LoadDataToScreen Then LoadData(memString)
        Return memString
    End Function

    ''' <summary>
    ''' Resets the panel to defaults that match the connected unit and numbers its outputs from
    ''' intNextChannelNumber. Relay and DSI choices are captured before the reset and reapplied
    ''' afterwards, because loading the defaults redraws the controls.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        Dim bolRelay As Boolean = False
        Dim bol4ChanRelay As Boolean = False
        Dim bolTwinRGB As Boolean = False
        Dim bolDSI As Boolean = False
        Dim bolOP1Relay As Boolean = False
        Dim bolOP2Relay As Boolean = False
        Dim bol4Chan As Boolean = False
        Dim bolTwin As Boolean = False

        ' Slot 113 selects the flags: "09" marks relay and records both outputs' relay choices,
        ' "0A" marks twin RGB and records the DSI choice, "04" marks four channels, and "10" marks
        ' twin.
        If MisaNor.UnitMemory(113) = "09" Then
            bolRelay = True
            If rbOP1Relay.Checked Then
                bolOP1Relay = True
            End If
            If rbOP2Relay.Checked Then
                bolOP2Relay = True
            End If
        End If

        If MisaNor.UnitMemory(113) = "0A" Then
            bolTwinRGB = True
            If rbOP1_DSI.Checked Then
                bolDSI = True
            End If
        End If

        If MisaNor.UnitMemory(113) = "04" Then bol4Chan = True
        If MisaNor.UnitMemory(113) = "10" Then bolTwin = True

        ' bolTwinRGB goes into the bolDSI parameter and bol4Chan into bolQuad, while bol4ChanRelay
        ' is always False here. This maps "09" to "00", "0A" to "02", "04" to "05" and "10" to
        ' "0B".
        SetFactoryDefaults(True, bolRelay, bolTwinRGB, bol4Chan, bolTwin, bol4ChanRelay, False)
        ' Outputs whose relay choice was not recorded fall back to 1-10, and the output without a
        ' recorded DSI choice falls back to DALI.
        If bolOP1Relay Then
            rbOP1Relay.Checked = True
        Else
            rbOP11To10.Checked = True
        End If
        If bolOP2Relay Then
            rbOP2Relay.Checked = True
        Else
            rbOP21To10.Checked = True
        End If
        If bolDSI Then
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If

        ' Each output gets the next consecutive address, capped at 255. Starting from 254, outputs
        ' 1-4 get 254, 255, 255 and 255.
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
        ' Outputs 3 and 4 are renumbered only for a four-channel unit; otherwise they keep the
        ' value LoadData gave them.
        If bol4Chan Then
            If intNextChannelNumber > 253 Then
                Output3QS200Address.Value = 255
            Else
                Output3QS200Address.Value = intNextChannelNumber + 2
            End If
        End If
        If bol4Chan Then
            If intNextChannelNumber > 252 Then
                Output4QS200Address.Value = 255
            Else
                Output4QS200Address.Value = intNextChannelNumber + 3
            End If

        End If

    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both the button being cleared and the button being set, so each
    ''' handler acts only when its own button becomes checked. QS200 shows the QS200 output groups
    ''' and the next-unit button.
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
            Dim bolCheck = MisaNor.cmdNextUnit.Visible
            MisaNor.cmdNextUnit.Visible = True


        End If
    End Sub

    ''' <summary>
    ''' Merlin shows the Merlin output groups and hides the next-unit button, which the QS200 and
    ''' DMX handlers show.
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
    ''' DMX uses the same group boxes as QS200 and differs only in the tab set it requests.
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
            Dim bolCheck = MisaNor.cmdNextUnit.Visible
            MisaNor.cmdNextUnit.Visible = True

        End If
    End Sub


End Class
