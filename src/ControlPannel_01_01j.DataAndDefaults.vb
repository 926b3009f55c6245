' Builds the 128-entry memory image for a four-output unit, checks it against memory read from the
' unit, and keeps the sensor-type controls and visible group boxes in step. SetFactoryDefaults
' produces a template in which every entry is a two-character hex string. GetData starts from that
' template, overlays values taken from the controls, checks the selections against
' MisaNor.UnitMemory, and only then publishes the image to MisaNor.DisplayMemory. SetupNextUnit
' picks device flags from MisaNor.UnitMemory(113) and reloads the defaults onto the screen through
' SetFactoryDefaults. It then sets the output modes and consecutive QS200 addresses, while the
' CheckedChanged handlers swap which per-output group boxes show.
Imports System.Math
Imports System.Convert
Imports System.String
Imports System.Array

Partial Public Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This builds the 128-byte image as two-character hex strings and returns False without
    ''' storing anything when the read fails or the selections do not suit the device. On True the
    ''' image goes to MisaNor.DisplayMemory.
    ''' </summary>
    Public Function GetData() As Boolean
        Dim memMemory(127) As String

        ' Starting from the no-screen defaults means entries GetData never writes keep their
        ' factory values, such as 0-3, 48-51, 80-81, 92-112 and, for unlisted unit codes, 83 and
        ' 114.
        memMemory = Me.SetFactoryDefaults(False)

        Dim temp As Int16
        Dim dimchannel As String
        Dim strHex As String
        ' Builds a four-bit mask with output 4 as the high bit and output 1 as the low bit, where
        ' a checked disable box gives 0. For example, only output 2 disabled builds "1101", which
        ' is 13, stored as "0D"; nothing disabled gives "0F", the same as the default.
        If chk_DisableOuput_1.Checked Then
            dimchannel = "0"
        Else
            dimchannel = "1"
        End If
        If chk_DisableOuput_2.Checked Then
            dimchannel = "0" + dimchannel
        Else
            dimchannel = "1" + dimchannel
        End If
        If chk_DisableOuput_3.Checked Then
            dimchannel = "0" + dimchannel
        Else
            dimchannel = "1" + dimchannel
        End If
        If chk_DisableOuput_4.Checked Then
            dimchannel = "0" + dimchannel
        Else
            dimchannel = "1" + dimchannel
        End If
        temp = Convert.ToInt16(dimchannel, 2)
        dimchannel = temp.ToString("X2")
        memMemory(11) = dimchannel

        'scene Bytes
        ' this is done here because it changes with utilized sensor
        If rbMerlin.Checked Then
            memMemory(12) = "00"
        End If
        If rbQS200.Checked Then
            memMemory(12) = "01"
        End If
        If rbDMX.Checked Then
            memMemory(12) = "02"
        End If

        If rbOP2_DSI.Checked Then
            memMemory(13) = "00"
        Else
            memMemory(13) = "01"
        End If

        ' Bytes 14 and 15 are forced to zero here, although the defaults set them to "01".
        memMemory(14) = "00"
        memMemory(15) = "00"

        ' Scene levels are laid out channel by channel, eight scenes each, at 16 + 8 × (channel −
        ' 1) + (scene − 1). Channel 3 scene 5 therefore lands at 36. The level strings are copied
        ' as they stand, so they must already be two-character hex.
        memMemory(16) = strChan1Scene1Level
        memMemory(17) = strChan1Scene2Level
        memMemory(18) = strChan1Scene3Level
        memMemory(19) = strChan1Scene4Level
        memMemory(20) = strChan1Scene5Level
        memMemory(21) = strChan1Scene6Level
        memMemory(22) = strChan1Scene7Level
        memMemory(23) = strChan1Scene8Level

        memMemory(24) = strChan2Scene1Level
        memMemory(25) = strChan2Scene2Level
        memMemory(26) = strChan2Scene3Level
        memMemory(27) = strChan2Scene4Level
        memMemory(28) = strChan2Scene5Level
        memMemory(29) = strChan2Scene6Level
        memMemory(30) = strChan2Scene7Level
        memMemory(31) = strChan2Scene8Level

        memMemory(32) = strChan3Scene1Level
        memMemory(33) = strChan3Scene2Level
        memMemory(34) = strChan3Scene3Level
        memMemory(35) = strChan3Scene4Level
        memMemory(36) = strChan3Scene5Level
        memMemory(37) = strChan3Scene6Level
        memMemory(38) = strChan3Scene7Level
        memMemory(39) = strChan3Scene8Level

        memMemory(40) = strChan4Scene1Level
        memMemory(41) = strChan4Scene2Level
        memMemory(42) = strChan4Scene3Level
        memMemory(43) = strChan4Scene4Level
        memMemory(44) = strChan4Scene5Level
        memMemory(45) = strChan4Scene6Level
        memMemory(46) = strChan4Scene7Level
        memMemory(47) = strChan4Scene8Level

        ' zones
        memMemory(52) = Convert.ToInt16(Output1Zone.Value, 10).ToString("X2")
        memMemory(53) = Convert.ToInt16(Output2Zone.Value, 10).ToString("X2")
        memMemory(54) = Convert.ToInt16(Output3Zone.Value, 10).ToString("X2")
        memMemory(55) = Convert.ToInt16(Output4Zone.Value, 10).ToString("X2")

        ' dmx channels
        memMemory(56) = Convert.ToInt16(Output1Channel.Value, 10).ToString("X2")
        ' A channel of 1 is kept only for an output marked as master; otherwise it is written as
        ' "00". The test compares the hex text "01", so it relies on the X2 formatting just above.
        If memMemory(56) = "01" And Output1Master.Checked = False Then
            memMemory(56) = "00"
        End If
        memMemory(57) = Convert.ToInt16(Output2Channel.Value, 10).ToString("X2")
        If memMemory(57) = "01" And Output2Master.Checked = False Then
            memMemory(57) = "00"
        End If
        memMemory(58) = Convert.ToInt16(Output3Channel.Value, 10).ToString("X2")
        If memMemory(58) = "01" And Output3Master.Checked = False Then
            memMemory(58) = "00"
        End If
        memMemory(59) = Convert.ToInt16(Output4Channel.Value, 10).ToString("X2")
        If memMemory(59) = "01" And Output4Master.Checked = False Then
            memMemory(59) = "00"
        End If
        memMemory(60) = Convert.ToInt16(Output1Fade.Value, 10).ToString("X2")
        memMemory(61) = Convert.ToInt16(Output2Fade.Value, 10).ToString("X2")
        memMemory(62) = Convert.ToInt16(Output3Fade.Value, 10).ToString("X2")
        memMemory(63) = Convert.ToInt16(Output4Fade.Value, 10).ToString("X2")

        ' QS200 channels
        strHex = Convert.ToInt16(Output1QS200Address.Value, 10).ToString("X4")
        ' Each QS200 address takes two entries, with the high byte first. For example, 300 formats
        ' as "012C", giving "01" then "2C".
        memMemory(64) = strHex.Substring(0, 2)
        memMemory(65) = strHex.Substring(2, 2)
        strHex = Convert.ToInt16(Output2QS200Address.Value, 10).ToString("X4")
        memMemory(66) = strHex.Substring(0, 2)
        memMemory(67) = strHex.Substring(2, 2)
        strHex = Convert.ToInt16(Output3QS200Address.Value, 10).ToString("X4")
        memMemory(68) = strHex.Substring(0, 2)
        memMemory(69) = strHex.Substring(2, 2)
        strHex = Convert.ToInt16(Output4QS200Address.Value, 10).ToString("X4")
        memMemory(70) = strHex.Substring(0, 2)
        memMemory(71) = strHex.Substring(2, 2)

        'relay turn on levels
        memMemory(72) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP1RelayOnLevel.Text)), 10).ToString("X2")
        ' The percentage text in each label goes through ConvertPercentToDec and is stored as one
        ' hex byte. The on levels go to 72-75 and the off levels to 76-79, and the steps below
        ' correct them before they are final.
        memMemory(73) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP2RelayOnLevel.Text)), 10).ToString("X2")
        memMemory(74) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP3RelayOnLevel.Text)), 10).ToString("X2")
        memMemory(75) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP4RelayOnLevel.Text)), 10).ToString("X2")

        'relay turn off levels
        memMemory(76) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP1RelayOffLevel.Text)), 10).ToString("X2")
        memMemory(77) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP2RelayOffLevel.Text)), 10).ToString("X2")
        memMemory(78) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP3RelayOffLevel.Text)), 10).ToString("X2")
        memMemory(79) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP4RelayOffLevel.Text)), 10).ToString("X2")

        Dim deviceValues(7) As Int16
        Dim counter As Int16

        'load values into array so that mistakes can be corrected
        For counter = 0 To 7
            ' Entries 72-79 are parsed back from hex, so indexes 0-3 hold the on levels and 4-7
            ' hold the matching off levels.
            deviceValues(counter) = Convert.ToInt16(memMemory((counter + 72)), 16)
        Next

        ' Off levels are clamped to the range 1 to 254.
        For counter = 4 To 7
            If deviceValues(counter) > 254 Then
                deviceValues(counter) = 254
            End If
            If deviceValues(counter) < 1 Then
                deviceValues(counter) = 1
            End If
        Next

        ' On levels are raised to at least 2 but are not capped above. This keeps room for an off
        ' level of 1 beneath them.
        For counter = 0 To 3
            If deviceValues(counter) < 2 Then
                deviceValues((counter)) = 2
            End If
        Next

        ' This runs after both clamps, so every off level ends strictly below its on level. For
        ' example, on 128 and off 128 gives an off level of 127, written as "7F". On 2 with off 5
        ' gives an off level of 1.
        For counter = 0 To 3
            If (deviceValues(counter)) <= deviceValues((counter + 4)) Then
                deviceValues((counter + 4)) = deviceValues(counter) - 1
            End If
        Next

        Dim AddMemory(7) As String

        'now move all data back to the array with new data replacing old
        For counter = 0 To 7
            AddMemory(counter) = (deviceValues(counter)).ToString("X2")
        Next


        ' The eight corrected strings overwrite entries 72-79 in place, with index order kept.
        Array.Copy(AddMemory, 0, memMemory, 72, 8)

        Dim blnComms As Boolean

        ' The checks that follow read MisaNor.UnitMemory, so this call comes before them. A False
        ' result ends the function with DisplayMemory untouched.
        blnComms = GetMemoryFromUnit(False)

        If blnComms = False Then
            Return False
        End If

        ' Entry 82 is parsed as hex, and each case rejects the sensor selections that code does
        ' not accept. Values outside 1 to 6 fall through with no check, so any selection passes.
        Select Case Convert.ToInt16(MisaNor.UnitMemory(82), 16)
            'Dim1EZ 10k Relay/0-10 DSI/ Dim1EZ Quad
            Case 1
                If rbQS200.Checked = True Or rbDMX.Checked = True Then
                    Return False
                End If
                'Dim1EZ DMX
            Case 2
                If rbDMX.Checked = True Or rbMerlin.Checked = True Then
                    Return False
                End If
                'Dim1EZ DALI
            Case 3
                If rbDMX.Checked = True Then
                    Return False
                End If
                'Dim1_EZ DSI
            Case 4
                If rbMerlin.Checked = True Or rbQS200.Checked = True Then
                    Return False
                End If
            Case 5
                If rbQS200.Checked = True Then
                    Return False
                End If
            Case 6
                If rbMerlin.Checked = True Then
                    Return False
                End If
        End Select

        ' Entry 82 is copied only after the selection checks pass.
        memMemory(82) = MisaNor.UnitMemory(82)

        Dim SensorType As Object
        SensorType = MisaNor.UnitMemory(114)
        ' These type checks run only while the connection label reads "Not Connected". Each one
        ' ties the type label to the value of entry 114, and a mismatch returns False.
        If MisaNor.lblDeviceConnected.Text = "Not Connected" Then
            If MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI" Then
                If MisaNor.UnitMemory(114) <> "02" Then
                    Return False
                End If
            End If
            If MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay" Then
                If MisaNor.UnitMemory(114) <> "00" Then
                    Return False
                End If
            End If
        End If

        memMemory(113) = MisaNor.UnitMemory(113)

        Dim intStrandNumber As String
        intStrandNumber = MisaNor.UnitMemory(114)
        ' Entry 114 from the unit decides byte 83. Codes 03, 05 and 0B get a mask built from the
        ' 1-10 buttons, and codes 06, 08, 0A and 0C get "FF". Any other code leaves 83 at its
        ' default "0F" and 114 at "FF", because the defaults were built with every flag off.
        Select Case MisaNor.UnitMemory(114)
            Case "03"
                If MisaNor.UnitMemory(114) = "03" Then
                    memMemory(114) = "03"
                    Dim strdmx_enabled As String
                    strdmx_enabled = "0000"
                    ' Bits are appended from output 4 down to output 1 after four zero bits, so
                    ' output 1 is the lowest bit. For example, outputs 1 and 3 set to 1-10 gives
                    ' "00000101", stored as "05".
                    If rbOP41To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP31To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP21To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP11To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    memMemory(83) = Convert.ToInt16(strdmx_enabled, 2).ToString("X2")
                    ' When the unit's byte 12 is "00", the computed mask is replaced by "FF".
                    If MisaNor.UnitMemory(12) = "00" Then
                        memMemory(83) = "FF"
                    End If
                Else
                    memMemory(83) = "FF"
                End If
            Case "05"
                If MisaNor.UnitMemory(114) = "05" Then
                    memMemory(114) = "05"
                    Dim strdmx_enabled As String
                    strdmx_enabled = "0000"
                    ' Same mask as for code 03: output 4 is appended first, so output 1 ends up in
                    ' the lowest bit.
                    If rbOP41To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP31To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP21To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP11To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    memMemory(83) = Convert.ToInt16(strdmx_enabled, 2).ToString("X2")
                    If MisaNor.UnitMemory(12) = "00" Then
                        memMemory(83) = "FF"
                    End If
                Else
                    memMemory(83) = "FF"
                End If
            Case "06"
                If MisaNor.UnitMemory(114) = "06" Then
                    memMemory(114) = "06"
                End If
                memMemory(83) = "FF"
            Case "08"
                If MisaNor.UnitMemory(114) = "08" Then
                    memMemory(114) = "08"
                End If
                memMemory(83) = "FF"
            Case "0A"
                If MisaNor.UnitMemory(114) = "0A" Then
                    memMemory(114) = "0A"
                End If
                memMemory(83) = "FF"
            Case "0B"
                If MisaNor.UnitMemory(114) = "0B" Then
                    memMemory(114) = "0B"
                    Dim strdmx_enabled As String
                    strdmx_enabled = "0000"
                    ' Same mask again for code 0B, including the "FF" override when unit byte 12
                    ' is "00".
                    If rbOP41To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP31To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP21To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    If rbOP11To10.Checked Then
                        strdmx_enabled += "1"
                    Else
                        strdmx_enabled += "0"
                    End If
                    memMemory(83) = Convert.ToInt16(strdmx_enabled, 2).ToString("X2")
                    If MisaNor.UnitMemory(12) = "00" Then
                        memMemory(83) = "FF"
                    End If
                Else
                    memMemory(83) = "FF"
                End If
            Case "0C"
                If MisaNor.UnitMemory(114) = "0C" Then
                    memMemory(114) = "0C"
                End If
                memMemory(83) = "FF"
        End Select

        ' Levels are stored inverted against the scroll bar value. A value of 0 gives "FF" and 255
        ' gives "00", with minimums in 84-87 and maximums in 88-91.
        memMemory(84) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
        memMemory(88) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")

        ' When the match box is checked, outputs 2 to 4 take output 1's minimum and maximum, and
        ' their own scroll bars are ignored.
        If chk_ForceMatchChan1.Checked = False Then
            memMemory(85) = (255 - vsb_MinLevel_OP2.Value).ToString("X2")
            memMemory(89) = (255 - vsb_MaxLevel_OP2.Value).ToString("X2")
            memMemory(86) = (255 - vsb_MinLevel_OP3.Value).ToString("X2")
            memMemory(90) = (255 - vsb_MaxLevel_OP3.Value).ToString("X2")
            memMemory(87) = (255 - vsb_MinLevel_OP4.Value).ToString("X2")
            memMemory(91) = (255 - vsb_MaxLevel_OP4.Value).ToString("X2")
        Else
            memMemory(85) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
            memMemory(89) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")
            memMemory(86) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
            memMemory(90) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")
            memMemory(87) = (255 - vsb_MinLevel_OP1.Value).ToString("X2")
            memMemory(91) = (255 - vsb_MaxLevel_OP1.Value).ToString("X2")
        End If

        ' Publishing happens only on this path, after every check has passed, so a False return
        ' never leaves a partial image in DisplayMemory.
        MisaNor.DisplayMemory = memMemory

        Return True
    End Function

    ''' <summary>
    ''' Returns a fresh 128-entry array of two-character hex strings. The six optional flags choose
    ''' the code written to entry 114. With LoadDataToScreen True, the image also goes to LoadData
    ''' before it is returned.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, Optional ByVal bolRelay As Boolean = False _
    , Optional ByVal bolDSI As Boolean = False, Optional ByVal bolQuad As Boolean = False _
     , Optional ByVal bolTwin As Boolean = False, Optional ByVal bol4ChanRelay As Boolean = False _
     , Optional ByVal bolTwinFluorescent As Boolean = False) As Array

        Dim memMemory(127) As String
        Dim i As Integer
        ' Every entry starts as "FF", so entries not given a value below, such as 4-10, 92-111,
        ' 113 and 115-127, stay "FF".
        For i = 0 To 127
            memMemory(i) = "FF"
        Next
        memMemory(0) = "01"
        memMemory(1) = "30"
        memMemory(2) = "31"
        memMemory(3) = "6A"

        Dim strDeviceIDRev As String
        Dim strTempString As String
        strDeviceIDRev = MisaNor.lblDeviceVersion.Text
        Try
            ' When the text has no "-", IndexOf gives -1 and Substring throws. The empty Catch
            ' then leaves the text whole.
            strDeviceIDRev = strDeviceIDRev.Substring(0, strDeviceIDRev.IndexOf("-"))
        Catch ex As Exception
        End Try

        memMemory(11) = "0F"
        memMemory(12) = "01"
        memMemory(13) = "00"
        memMemory(14) = "01"
        memMemory(15) = "01"

        ' Each of the four channels gets the same eight-entry scene pattern at 16-47, using the
        ' layout GetData writes.
        memMemory(16) = "FF"
        memMemory(17) = "A3"
        memMemory(18) = "4C"
        memMemory(19) = "12"
        memMemory(20) = "FF"
        memMemory(21) = "A3"
        memMemory(22) = "4C"
        memMemory(23) = "10"
        memMemory(24) = "FF"
        memMemory(25) = "A3"
        memMemory(26) = "4C"
        memMemory(27) = "12"
        memMemory(28) = "FF"
        memMemory(29) = "A3"
        memMemory(30) = "4C"
        memMemory(31) = "10"
        memMemory(32) = "FF"
        memMemory(33) = "A3"
        memMemory(34) = "4C"
        memMemory(35) = "12"
        memMemory(36) = "FF"
        memMemory(37) = "A3"
        memMemory(38) = "4C"
        memMemory(39) = "10"
        memMemory(40) = "FF"
        memMemory(41) = "A3"
        memMemory(42) = "4C"
        memMemory(43) = "12"
        memMemory(44) = "FF"
        memMemory(45) = "A3"
        memMemory(46) = "4C"
        memMemory(47) = "10"

        memMemory(48) = "03"
        memMemory(49) = "03"
        memMemory(50) = "03"
        memMemory(51) = "03"

        memMemory(52) = "01"
        memMemory(53) = "01"
        memMemory(54) = "01"
        memMemory(55) = "01"

        memMemory(56) = "00"
        memMemory(57) = "02"
        memMemory(58) = "03"
        memMemory(59) = "04"

        memMemory(60) = "04"
        memMemory(61) = "04"
        memMemory(62) = "04"
        memMemory(63) = "04"

        ' Default QS200 addresses follow the high-then-low layout from GetData, giving outputs 1
        ' to 4 the addresses 1 to 4.
        memMemory(64) = "00"
        memMemory(65) = "01"

        memMemory(66) = "00"
        memMemory(67) = "02"

        memMemory(68) = "00"
        memMemory(69) = "03"

        memMemory(70) = "00"
        memMemory(71) = "04"

        ' Default on levels of 2 and off levels of 1 already satisfy the rules GetData enforces:
        ' on at least 2, and off in 1 to 254 and below on.
        memMemory(72) = "02"
        memMemory(73) = "02"
        memMemory(74) = "02"
        memMemory(75) = "02"

        memMemory(76) = "01"
        memMemory(77) = "01"
        memMemory(78) = "01"
        memMemory(79) = "01"

        memMemory(80) = "11"
        memMemory(81) = "11"
        memMemory(82) = "FF"


        memMemory(83) = "0F"

        ' With GetData's inversion, minimum "00" and maximum "FF" match scroll values of 255 and
        ' 0.
        memMemory(84) = "00"
        memMemory(85) = "00"
        memMemory(86) = "00"
        memMemory(87) = "00"
        memMemory(88) = "FF"
        memMemory(89) = "FF"
        memMemory(90) = "FF"
        memMemory(91) = "FF"

        '92-111 are not assigned

        memMemory(112) = "AA"

        ' Flags are concatenated in the order Relay, DSI, Quad, Twin, 4ChanRelay, TwinFluorescent,
        ' one character each, to form a six-character key.
        strTempString = ""
        If bolRelay Then
            strTempString = strTempString + "1"
        Else
            strTempString = strTempString + "0"
        End If
        If bolDSI Then
            strTempString = strTempString + "1"
        Else
            strTempString = strTempString + "0"
        End If
        If bolQuad Then
            strTempString = strTempString + "1"
        Else
            strTempString = strTempString + "0"
        End If
        If bolTwin Then
            strTempString = strTempString + "1"
        Else
            strTempString = strTempString + "0"
        End If
        If bol4ChanRelay Then
            strTempString = strTempString + "1"
        Else
            strTempString = strTempString + "0"
        End If
        If bolTwinFluorescent Then
            strTempString = strTempString + "1"
        Else
            strTempString = strTempString + "0"
        End If

        ' Exact flag combinations map straight to a code. For example, Quad alone ("001000") gives
        ' "05", and Relay, Quad and 4ChanRelay ("101010") give "0C".
        Select Case strTempString
            Case "001000"
                memMemory(114) = "05"
            Case "000100"
                memMemory(114) = "0B"
            Case "011010"
                memMemory(114) = "06"

            Case "010111"
                memMemory(114) = "02"
            Case "101010"
                memMemory(114) = "0C"
            Case "100101"
                memMemory(114) = "08"
            ' Other combinations are resolved by testing the flags in order, so later ones
            ' override earlier ones. Relay and DSI together ("110000") end at "02", Twin overrides
            ' everything, and no flags leave "FF".
            Case Else
                If bolRelay Then
                    memMemory(114) = "00"
                End If
                If bolDSI Then
                    memMemory(114) = "02"
                End If
                If bolQuad Then
                    If bol4ChanRelay Then
                        If bolTwinFluorescent Then
                            memMemory(114) = "08"
                        Else
                            memMemory(114) = "0C"
                        End If
                    Else
                        memMemory(114) = "05"
                    End If
                End If
                If bolTwin Then
                    memMemory(114) = "0B"
                End If
        End Select
        Dim strSensorID As String
        strSensorID = memMemory(114)

        If LoadDataToScreen = True Then
            Me.LoadData(memMemory)
        End If

        ' The result is typed as Array, and GetData stores it straight into its String array.
        Return memMemory

    End Function

    ''' <summary>
    ''' Prepares the screen for the next unit. Output modes are captured before the defaults reload
    ''' the screen and then put back, and outputs get consecutive QS200 addresses from the given
    ''' number upward.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        Dim bolTwinPWM As Boolean = False
        Dim bolTwinRelay As Boolean = False
        Dim bolQuad As Boolean = False
        Dim bol4RelayChan As Boolean = False
        Dim bolTwinFluorescent As Boolean = False
        Dim bolTwinRelayOP1 As Boolean = False
        Dim bolTwinRelayOP2 As Boolean = False
        Dim bolTwinPWMOP1 As Boolean = False


        Dim strSensorID As Object
        'original device is dim1EZ D distance
        strSensorID = MisaNor.UnitMemory(113)
        ' Relay output choices are kept only when unit byte 113 is "09"; for any other code both
        ' outputs go back to 1-10 below.
        If MisaNor.UnitMemory(113) = "09" Then
            bolTwinRelay = True
            If rbOP1Relay.Checked Then
                bolTwinRelayOP1 = True
            End If
            If rbOP2Relay.Checked Then
                bolTwinRelayOP2 = True
            End If
        End If
        'original device is dim1EZ P distance
        If MisaNor.UnitMemory(113) = "0A" Then
            bolTwinPWM = True
            If rbOP1_DSI.Checked Then
                bolTwinPWMOP1 = True
            End If
        End If
        ' original decide is Dim1EZ Quad
        If MisaNor.UnitMemory(113) = "04" Then
            bolQuad = True
        End If
        If MisaNor.UnitMemory(113) = "10" Then
            bol4RelayChan = True
        End If

        ' Arguments are positional, so the twin relay flag goes in as bolRelay, the PWM flag as
        ' bolDSI and Twin as False. bolTwinFluorescent is still False at this point.
        Call SetFactoryDefaults(True, bolTwinRelay, bolTwinPWM, bolQuad, False, bol4RelayChan, bolTwinFluorescent)
        ' The options are set after SetFactoryDefaults, because loading the defaults to the screen
        ' comes first and these values must be applied on top of it.
        If bolTwinRelayOP1 Then
            rbOP1Relay.Checked = True
        Else
            rbOP11To10.Checked = True
        End If
        If bolTwinRelayOP2 Then
            rbOP2Relay.Checked = True
        Else
            rbOP21To10.Checked = True
        End If
        If bolTwinPWMOP1 Then
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If
        ' Each address is the base plus the output's offset, capped at 255. For example, a base of
        ' 254 gives 254 then 255, and for a quad unit also 255 and 255. A base of 100 gives 100 to
        ' 103.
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
        ' Outputs 3 and 4 get addresses only for a quad unit; otherwise they keep what the
        ' defaults load left.
        If bolQuad Then
            If intNextChannelNumber > 253 Then
                Output3QS200Address.Value = 255
            Else
                Output3QS200Address.Value = intNextChannelNumber + 2
            End If
        End If
        If bolQuad Then
            If intNextChannelNumber > 252 Then
                Output4QS200Address.Value = 255
            Else
                Output4QS200Address.Value = intNextChannelNumber + 3
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and the one being set, so the work is
    ''' done only on the set one. QS200 shows the QS200 boxes, hides the Merlin boxes and hides
    ''' MisaNor.cmdNextUnit.
    ''' </summary>
    Private Sub rbQS200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbQS200.CheckedChanged
        If rbQS200.Checked Then
            gbOutput1Merlin.Visible = False
            gbOutput2Merlin.Visible = False
            gbOutput3Merlin.Visible = False
            gbOutput4Merlin.Visible = False
            gbOutput1QS200.Visible = True
            gbOutput2QS200.Visible = True
            gbOutput3QS200.Visible = True
            gbOutput4QS200.Visible = True
            SetupTabs("QS200")
            Dim tempTabEnableStatus As Object
            tempTabEnableStatus = MisaNor.cmdNextUnit.Visible
            MisaNor.cmdNextUnit.Visible = False
        End If
    End Sub

    Private Sub rbMerlin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMerlin.CheckedChanged
        ' The Merlin selection does the reverse of QS200: it shows the Merlin boxes, hides the
        ' QS200 ones and hides cmdNextUnit.
        If rbMerlin.Checked Then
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
    ''' DMX reuses the QS200 group boxes rather than having its own, and differs from QS200 only in
    ''' the name passed to SetupTabs.
    ''' </summary>
    Private Sub rbDMX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDMX.CheckedChanged
        If rbDMX.Checked Then
            gbOutput1Merlin.Visible = False
            gbOutput2Merlin.Visible = False
            gbOutput3Merlin.Visible = False
            gbOutput4Merlin.Visible = False
            gbOutput1QS200.Visible = True
            gbOutput2QS200.Visible = True
            gbOutput3QS200.Visible = True
            gbOutput4QS200.Visible = True
            SetupTabs("DMX")
            Dim tempTabEnableStatus As Object
            tempTabEnableStatus = MisaNor.cmdNextUnit.Visible
            MisaNor.cmdNextUnit.Visible = False
        End If
    End Sub
End Class
