' Builds a 128-entry table of two-character hex strings that mirrors a unit's memory layout, and
' seeds the panel's controls from it. SetFactoryDefaults fills every slot with "FF", writes fixed
' defaults and can push the table to the screen. GetData starts from that table without redrawing,
' overlays values taken from the controls and the per-channel scene level fields, and calls
' Comms.GetMemoryFromUnit. It then checks the chosen protocol against the revision byte in
' My.Forms.MisaNor.UnitMemory and copies type bytes from it. Only on success does it publish the
' table as My.Forms.MisaNor.DisplayMemory. SetupNextUnit picks a default set from the unit type
' byte and numbers the output addresses consecutively, while the three CheckedChanged handlers
' swap group-box visibility and call SetupTabs with a mode name.
Partial Public Class ControlPannel_01_01
    Inherits System.Windows.Forms.UserControl

    Public Function GetData() As Boolean
        ' Holds the result of the unit read; a False here ends GetData with False before
        ' DisplayMemory is assigned, so a failed read leaves the published table untouched.
        Dim bolInternalCheckRet As Boolean
        '** Initilize Array with current Values
        Dim memArray(127) As String
        ' With every flag False, nothing is drawn and slot 114 stays "FF", so any slot not
        ' overwritten below keeps its default, e.g. group bytes 48 to 51 stay "03" and slot 112
        ' stays "AA".
        memArray = SetFactoryDefaults(False, False, False, False, False)

        '** set unit independent values
        If rbMerlin.Checked = True Then
            ' Slot 12 gets "00", "01" or "02" for rbMerlin, rbQS200 or rbDMX; if none is checked,
            ' the default "01" from SetFactoryDefaults is kept.
            memArray(12) = "00"
        End If
        If rbQS200.Checked = True Then
            memArray(12) = "01"
        End If
        If rbDMX.Checked = True Then
            memArray(12) = "02"
        End If
        ' Slot 13 is "00" only when rbOP2_DSI is checked; any other state of that button, checked
        ' or not, writes "01".
        If rbOP2_DSI.Checked = True Then
            memArray(13) = "00"
        Else
            memArray(13) = "01"
        End If

        ' Slots 14 and 15 are forced to "00" here, overriding the "01" defaults set by
        ' SetFactoryDefaults.
        memArray(14) = "00"
        memArray(15) = "00"
        '** Set Scene Values
        memArray(16) = strChan1Scene1Level
        ' Scene levels take eight slots per channel, so channel n scene s lands at 16 + (n - 1) *
        ' 8 + (s - 1); channel 3 scene 2 gives 16 + 16 + 1 = 33. The strings are stored as held,
        ' with no conversion.
        memArray(17) = strChan1Scene2Level
        memArray(18) = strChan1Scene3Level
        memArray(19) = strChan1Scene4Level
        memArray(20) = strChan1Scene5Level
        memArray(21) = strChan1Scene6Level
        memArray(22) = strChan1Scene7Level
        memArray(23) = strChan1Scene8Level

        memArray(24) = strChan2Scene1Level
        memArray(25) = strChan2Scene2Level
        memArray(26) = strChan2Scene3Level
        memArray(27) = strChan2Scene4Level
        memArray(28) = strChan2Scene5Level
        memArray(29) = strChan2Scene6Level
        memArray(30) = strChan2Scene7Level
        memArray(31) = strChan2Scene8Level

        memArray(32) = strChan3Scene1Level
        memArray(33) = strChan3Scene2Level
        memArray(34) = strChan3Scene3Level
        memArray(35) = strChan3Scene4Level
        memArray(36) = strChan3Scene5Level
        memArray(37) = strChan3Scene6Level
        memArray(38) = strChan3Scene7Level
        memArray(39) = strChan3Scene8Level

        memArray(40) = strChan4Scene1Level
        memArray(41) = strChan4Scene2Level
        memArray(42) = strChan4Scene3Level
        memArray(43) = strChan4Scene4Level
        memArray(44) = strChan4Scene5Level
        memArray(45) = strChan4Scene6Level
        memArray(46) = strChan4Scene7Level
        memArray(47) = strChan4Scene8Level

        ' Group Information
        memArray(52) = Convert.ToInt16(Output1Zone.Value, 10).ToString("X2")
        ' Each control value is parsed as base 10 into an Int16 and written as upper-case hex
        ' padded to two digits, so 12 becomes "0C" and 255 becomes "FF"; values above 255 would
        ' produce more than two characters.
        memArray(53) = Convert.ToInt16(Output2Zone.Value, 10).ToString("X2")
        memArray(54) = Convert.ToInt16(Output3Zone.Value, 10).ToString("X2")
        memArray(55) = Convert.ToInt16(Output4Zone.Value, 10).ToString("X2")

        ' A channel value of 1 survives as "01" only when that output's Master box is checked;
        ' otherwise it is written as "00". For example, channel 1 without Master gives "00", while
        ' channel 5 gives "05" regardless of Master.
        memArray(56) = Convert.ToInt16(Output1Channel.Value, 10).ToString("X2")
        If (memArray(56) = "01") And (Output1Master.Checked = False) Then
            memArray(56) = "00"
        End If

        memArray(57) = Convert.ToInt16(Output2Channel.Value, 10).ToString("X2")
        If (memArray(57) = "01") And (Output2Master.Checked = False) Then
            memArray(57) = "00"
        End If

        memArray(58) = Convert.ToInt16(Output3Channel.Value, 10).ToString("X2")
        If (memArray(58) = "01") And (Output3Master.Checked = False) Then
            memArray(58) = "00"
        End If

        memArray(59) = Convert.ToInt16(Output4Channel.Value, 10).ToString("X2")
        If (memArray(59) = "01") And (Output4Master.Checked = False) Then
            memArray(59) = "00"
        End If

        ' Fade values for outputs 1 to 4 go to slots 60 to 63, using the same two-digit hex rule.
        memArray(60) = Convert.ToInt16(Output1Fade.Value, 10).ToString("X2")
        memArray(61) = Convert.ToInt16(Output2Fade.Value, 10).ToString("X2")
        memArray(62) = Convert.ToInt16(Output3Fade.Value, 10).ToString("X2")
        memArray(63) = Convert.ToInt16(Output4Fade.Value, 10).ToString("X2")

        Dim ChanAddressStr As String
        ' Each address is rendered as four hex digits and split high byte first, so 300 becomes
        ' "012C", giving slot 64 = "01" and slot 65 = "2C"; outputs 2 to 4 follow in slot pairs
        ' 66/67, 68/69 and 70/71.
        ChanAddressStr = (Convert.ToInt16(Output1QS200Address.Value, 10).ToString("X4"))
        memArray(64) = ChanAddressStr.Substring(0, 2)
        memArray(65) = ChanAddressStr.Substring(2, 2)
        ChanAddressStr = (Convert.ToInt16(Output2QS200Address.Value, 10).ToString("X4"))
        memArray(66) = ChanAddressStr.Substring(0, 2)
        memArray(67) = ChanAddressStr.Substring(2, 2)
        ChanAddressStr = (Convert.ToInt16(Output3QS200Address.Value, 10).ToString("X4"))
        memArray(68) = ChanAddressStr.Substring(0, 2)
        memArray(69) = ChanAddressStr.Substring(2, 2)
        ChanAddressStr = (Convert.ToInt16(Output4QS200Address.Value, 10).ToString("X4"))
        memArray(70) = ChanAddressStr.Substring(0, 2)
        memArray(71) = ChanAddressStr.Substring(2, 2)


        ' Slots 72 to 75 hold the on levels and 76 to 79 the off levels for outputs 1 to 4. Each
        ' label's text goes through CInt and then ConvertPercentToDec before hex formatting, so
        ' non-numeric label text makes CInt throw.
        memArray(72) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP1RelayOnLevel.Text)), 10).ToString("X2")
        memArray(73) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP2RelayOnLevel.Text)), 10).ToString("X2")
        memArray(74) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP3RelayOnLevel.Text)), 10).ToString("X2")
        memArray(75) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP4RelayOnLevel.Text)), 10).ToString("X2")
        memArray(76) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP1RelayOffLevel.Text)), 10).ToString("X2")
        memArray(77) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP2RelayOffLevel.Text)), 10).ToString("X2")
        memArray(78) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP3RelayOffLevel.Text)), 10).ToString("X2")
        memArray(79) = Convert.ToInt16(ConvertPercentToDec(CInt(lblOP4RelayOffLevel.Text)), 10).ToString("X2")

        ' Fix up for exception cases caused by multimode display
        If (memArray(72) = "FF") And (memArray(76) = "FF") Then
            ' When an output's on and off levels both come out as "FF", the off level drops to
            ' "FE", so that pair is never written as equal at "FF".
            memArray(76) = "FE"
        End If
        If (memArray(73) = "FF") And (memArray(77) = "FF") Then
            memArray(77) = "FE"
        End If
        If (memArray(74) = "FF") And (memArray(78) = "FF") Then
            memArray(78) = "FE"
        End If
        If (memArray(75) = "FF") And (memArray(79) = "FF") Then
            memArray(79) = "FE"
        End If

        '** do Unit memory read 1st to collect certain properties
        bolInternalCheckRet = Comms.GetMemoryFromUnit(False)
        ' The unit read happens only after all form values are gathered, and before any slot is
        ' taken from UnitMemory; returning False here leaves DisplayMemory as it was.
        If bolInternalCheckRet = False Then
            Return False
        End If
        ' Slot 82 is parsed as hex to get the revision, and each revision limits the protocols
        ' that pass. Rev 1 allows Merlin only, rev 2 QS200, rev 3 Merlin or QS200, rev 4 DMX, rev
        ' 5 Merlin or DMX, and rev 6 QS200 or DMX. Any other value, such as "FF" = 255, passes
        ' unchecked, as does having no protocol button checked; text that is not hex makes the
        ' conversion throw.
        Select Case Convert.ToInt16(My.Forms.MisaNor.UnitMemory(82), 16) ' Get the Unit Rev Number
            Case 1 ' Rev 1
                If (rbQS200.Checked = True) Or (rbDMX.Checked = True) Then ' Change from current setting attempted
                    Return False
                End If
            Case 2 ' Rev 2
                If (rbDMX.Checked = True) Or (rbMerlin.Checked = True) Then ' Change from current setting attempted
                    Return False
                End If
            Case 3 ' Rev 3
                If (rbDMX.Checked = True) Then ' Change from current setting attempted
                    Return False
                End If
            Case 4 ' Rev 4
                If (rbMerlin.Checked = True) Or (rbQS200.Checked = True) Then ' Change from current setting attempted
                    Return False
                End If
            Case 5 ' Rev 5
                If (rbQS200.Checked = True) Then ' Change from current setting attempted
                    Return False
                End If
            Case 6 ' Rev 6
                If (rbMerlin.Checked = True) Then ' Change from current setting attempted
                    Return False
                End If
        End Select
        ' The revision byte is copied from the unit rather than defaulted, so it goes back
        ' unchanged.
        memArray(82) = My.Forms.MisaNor.UnitMemory(82)

        ' Check for power type change
        Dim ValueObj As Object
        ValueObj = My.Forms.MisaNor.UnitMemory(114)

        ' Check to make sure the 2 Unit Modes are bing rectly selected with DeviceType
        If My.Forms.MisaNor.lblDeviceConnected.Text = "Not Connected" Then
            ' These checks run only while the connection label reads "Not Connected". A type label
            ' of Twin DSI/DALI then requires unit byte 114 = "02", and Twin 1-10/Relay requires
            ' "00"; a mismatch returns False.
            If My.Forms.MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI" Then
                If My.Forms.MisaNor.UnitMemory(114) <> "02" Then
                    Return False
                End If
            End If
            If My.Forms.MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay" Then
                If My.Forms.MisaNor.UnitMemory(114) <> "00" Then
                    Return False
                End If
            End If
        End If


        '** Inform Control Panel if Actual Display is different from current Device Mode (does not set values in device)
        memArray(113) = My.Forms.MisaNor.UnitMemory(113)
        ' Slot 113 was copied straight from the unit on the previous line, so the published table
        ' carries the unit's own value.
        Dim UnitTypeStr As String
        UnitTypeStr = My.Forms.MisaNor.UnitMemory(114)

        Dim tempOP1Setting As String, tempOP1SettingBin As String
        Dim tempOP2Setting As String
        Dim tempOP3Setting As String
        Dim tempOP4Setting As String
        ' Types "01", "03", "05", "0B" and "09" copy slot 114 and build output-mode byte 83. Types
        ' "02", "04" and "00" copy only slot 114, leaving 83 at its default "FF". Any other value
        ' leaves 114 at its default and writes "FF" to 83.
        Select Case My.Forms.MisaNor.UnitMemory(114)
            Case "01" ' QUAD 0-10v
                If My.Forms.MisaNor.UnitMemory(114) = "01" Then
                    memArray(114) = "01"
                    ' Output 1 Settings
                    tempOP1SettingBin = "0000"
                    ' The mode string is four zero bits followed by one bit per output, with
                    ' output 4 first; a bit is 1 when that output's rbOPn1To10 button is checked.
                    ' The result ranges from "00" to "0F".
                    If rbOP41To10.Checked = True Then
                        tempOP1SettingBin &= "1"
                    Else
                        tempOP1SettingBin &= "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        tempOP1SettingBin &= "1"
                    Else
                        tempOP1SettingBin &= "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        tempOP1SettingBin &= "1"
                    Else
                        tempOP1SettingBin &= "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        tempOP1SettingBin &= "1"
                    Else
                        tempOP1SettingBin &= "0"
                    End If
                    ' Example: if only outputs 1 and 3 are on 1-10, the string is "00000101",
                    ' which parses as base 2 to 5 and is written as "05".
                    memArray(83) = Convert.ToInt16(tempOP1SettingBin, 2).ToString("X2")
                    ' This tests the unit's own protocol byte 12, not the one written above from
                    ' rbMerlin; a unit value of "00" replaces the mode byte with "FF".
                    If My.Forms.MisaNor.UnitMemory(12) = "00" Then
                        memArray(83) = "FF"
                    End If
                Else
                    memArray(83) = "FF"
                End If

            Case "02" ' QUAD DSI/DALI
                If My.Forms.MisaNor.UnitMemory(114) = "02" Then
                    memArray(114) = "02"
                End If
            Case "03" ' TWIN DSI/DALI
                If My.Forms.MisaNor.UnitMemory(114) = "03" Then
                    memArray(114) = "03"
                    ' Output 1 Settings
                    tempOP1Setting = "0000"
                    ' This uses the same bit layout and "FF" override as the quad case above.
                    If rbOP41To10.Checked = True Then
                        tempOP1Setting &= "1"
                    Else
                        tempOP1Setting &= "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        tempOP1Setting &= "1"
                    Else
                        tempOP1Setting &= "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        tempOP1Setting &= "1"
                    Else
                        tempOP1Setting &= "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        tempOP1Setting &= "1"
                    Else
                        tempOP1Setting &= "0"
                    End If
                    memArray(83) = Convert.ToInt16(tempOP1Setting, 2).ToString("X2")
                    If My.Forms.MisaNor.UnitMemory(12) = "00" Then
                        memArray(83) = "FF"
                    End If
                Else
                    memArray(83) = "FF"
                End If
            Case "04" ' TWIN 1-10v/RELAY
                If My.Forms.MisaNor.UnitMemory(114) = "04" Then
                    memArray(114) = "04"
                End If
            Case "05" ' Triac
                If My.Forms.MisaNor.UnitMemory(114) = "05" Then
                    memArray(114) = "05"
                    ' Output 1 Settings
                    tempOP3Setting = "0000"
                    ' This uses the same four-bit layout, output 4 first, as the quad case.
                    If rbOP41To10.Checked = True Then
                        tempOP3Setting &= "1"
                    Else
                        tempOP3Setting &= "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        tempOP3Setting &= "1"
                    Else
                        tempOP3Setting &= "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        tempOP3Setting &= "1"
                    Else
                        tempOP3Setting &= "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        tempOP3Setting &= "1"
                    Else
                        tempOP3Setting &= "0"
                    End If
                    memArray(83) = Convert.ToInt16(tempOP3Setting, 2).ToString("X2")
                    If My.Forms.MisaNor.UnitMemory(12) = "00" Then
                        memArray(83) = "FF"
                    End If
                Else
                    memArray(83) = "FF"
                End If
            Case "0B" ' Dimmer
                If My.Forms.MisaNor.UnitMemory(114) = "0B" Then
                    memArray(114) = "0B"
                    ' Output 1 Settings
                    tempOP4Setting = "0000"
                    ' This uses the same four-bit layout, output 4 first, as the quad case.
                    If rbOP41To10.Checked = True Then
                        tempOP4Setting &= "1"
                    Else
                        tempOP4Setting &= "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        tempOP4Setting &= "1"
                    Else
                        tempOP4Setting &= "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        tempOP4Setting &= "1"
                    Else
                        tempOP4Setting &= "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        tempOP4Setting &= "1"
                    Else
                        tempOP4Setting &= "0"
                    End If
                    memArray(83) = Convert.ToInt16(tempOP4Setting, 2).ToString("X2")
                    If My.Forms.MisaNor.UnitMemory(12) = "00" Then
                        memArray(83) = "FF"
                    End If
                Else
                    memArray(83) = "FF"
                End If

            Case "00" ' LED Quad
                If My.Forms.MisaNor.UnitMemory(114) = "00" Then
                    memArray(114) = "00"
                End If
            Case "09" ' TWIN QS200
                If My.Forms.MisaNor.UnitMemory(114) = "09" Then
                    memArray(114) = "09"
                    ' Output 1 Settings
                    tempOP2Setting = "0000"
                    ' This uses the same four-bit layout, output 4 first, as the quad case.
                    If rbOP41To10.Checked = True Then
                        tempOP2Setting &= "1"
                    Else
                        tempOP2Setting &= "0"
                    End If
                    If rbOP31To10.Checked = True Then
                        tempOP2Setting &= "1"
                    Else
                        tempOP2Setting &= "0"
                    End If
                    If rbOP21To10.Checked = True Then
                        tempOP2Setting &= "1"
                    Else
                        tempOP2Setting &= "0"
                    End If
                    If rbOP11To10.Checked = True Then
                        tempOP2Setting &= "1"
                    Else
                        tempOP2Setting &= "0"
                    End If
                    memArray(83) = Convert.ToInt16(tempOP2Setting, 2).ToString("X2")
                    If My.Forms.MisaNor.UnitMemory(12) = "00" Then
                        memArray(83) = "FF"
                    End If
                Else
                    memArray(83) = "FF"
                End If
            ' For unknown type bytes, including the "FF" fill, slot 114 stays at the default
            ' chosen by SetFactoryDefaults, which is "FF" here.
            Case Else ' Currently Disconnected
                memArray(83) = "FF"
        End Select

        ' The table is published only at this point, after every check has passed, and True is
        ' returned.
        My.Forms.MisaNor.DisplayMemory = memArray

        Return True
    End Function

    ''' <summary>
    ''' The five flags only choose slot 114, and LoadDataToScreen decides whether LoadData receives
    ''' the table; the table is returned in both cases.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, ByVal bolRelay As Boolean, ByVal bolDSI As Boolean, ByVal bolQuad As Boolean, ByVal bolTwin As Boolean) As Array
        '** Initilize Array
        Dim memArray(127) As String
        Dim UnitTypeObj As Object
        Dim UnitVersion As String


        '** Fill with clear values
        Dim tmpCount1 As Integer = 0
        ' This loop fills indices 0 to 127, all 128 slots, with "FF", so any slot not set below
        ' reads "FF".
        While tmpCount1 <> 128
            memArray(tmpCount1) = "FF"
            tmpCount1 = tmpCount1 + 1
        End While

        '** Set Known Values
        memArray(0) = "01" ' Major Revision Number
        ' Slots 0 to 3 are fixed, except slot 3, which is replaced below when the device version
        ' label matches one of the listed strings.
        memArray(1) = "30"
        memArray(2) = "31"
        memArray(3) = "62" ' Last Byte of Version Number

        UnitVersion = My.Forms.MisaNor.lblDeviceVersion.Text
        ' The text before the first "-" is kept. If there is no "-", IndexOf returns -1, Substring
        ' throws, and the Catch leaves the full label text, which must then equal a listed string
        ' exactly to change slot 3.
        Try
            UnitVersion = UnitVersion.Substring(0, UnitVersion.IndexOf("-"))
        Catch ex As Exception

        End Try

        ' Example: a label of "Version: DBI_01d-x" trims to "Version: DBI_01d" and sets slot 3 to
        ' "64"; text with no match leaves "62".
        If UnitVersion = "Version: DBI_01b" Then
            memArray(3) = "62" ' Last Byte of Version Number
        End If
        If UnitVersion = "Version: DBI_01c" Then
            memArray(3) = "63" ' Last Byte of Version Number
        End If
        If UnitVersion = "Version: DBI_01d" Then
            memArray(3) = "64" ' Last Byte of Version Number
        End If
        If UnitVersion = "Version: DBI_01e" Then
            memArray(3) = "65" ' Last Byte of Version Number
        End If
        If UnitVersion = "Version: DBI_01f" Then
            memArray(3) = "66" ' Last Byte of Version Number
        End If

        ' Set default to QS200 Mode
        memArray(12) = "01"
        ' Default Value Output2 Mode
        memArray(13) = "00"
        ' Default to Output 1 and 2 as one coordinate 
        memArray(14) = "01"
        ' Default Outpu 1 Coordinates
        memArray(15) = "01"

        ' Default Scene Values
        memArray(16) = "FF"
        ' Each channel gets the same eight scene values, so channels 1 to 4 start out identical.
        memArray(17) = "A3"
        memArray(18) = "4C"
        memArray(19) = "12"
        memArray(20) = "FF"
        memArray(21) = "A3"
        memArray(22) = "4C"
        memArray(23) = "10"
        memArray(24) = "FF"
        memArray(25) = "A3"
        memArray(26) = "4C"
        memArray(27) = "12"
        memArray(28) = "FF"
        memArray(29) = "A3"
        memArray(30) = "4C"
        memArray(31) = "10"
        memArray(32) = "FF"
        memArray(33) = "A3"
        memArray(34) = "4C"
        memArray(35) = "12"
        memArray(36) = "FF"
        memArray(37) = "A3"
        memArray(38) = "4C"
        memArray(39) = "10"
        memArray(40) = "FF"
        memArray(41) = "A3"
        memArray(42) = "4C"
        memArray(43) = "12"
        memArray(44) = "FF"
        memArray(45) = "A3"
        memArray(46) = "4C"
        memArray(47) = "10"

        ' Default Group Values
        memArray(48) = "03"
        ' Slots 48 to 51 are written only here; GetData never sets them, so it always publishes
        ' "03" for them.
        memArray(49) = "03"
        memArray(50) = "03"
        memArray(51) = "03"

        ' Default Group Values
        memArray(52) = "01"
        ' Slots 52 to 55 default to zone 1; GetData overwrites them from the OutputnZone controls.
        memArray(53) = "01"
        memArray(54) = "01"
        memArray(55) = "01"

        ' Default DMX Chan Values
        memArray(56) = "00" ' Not Master
        ' Outputs 2 to 4 default to channels 2, 3 and 4, while output 1 is "00", which is the
        ' value GetData also writes for channel 1 without Master.
        memArray(57) = "02"
        memArray(58) = "03"
        memArray(59) = "04"

        ' Default Fade Rate Values
        memArray(60) = "04"
        memArray(61) = "04"
        memArray(62) = "04"
        memArray(63) = "04"

        ' QS Channels
        memArray(64) = "00"
        memArray(65) = "01"

        memArray(66) = "00"
        memArray(67) = "02"

        memArray(68) = "00"
        memArray(69) = "03"

        memArray(70) = "00"
        memArray(71) = "04"

        ' Default Relay Values for 1-10v output
        memArray(72) = "01" ' on when >0%
        ' All eight relay slots start at "01", so the on and off levels begin equal but not at
        ' "FF".
        memArray(73) = "01" ' on when >0%
        memArray(74) = "01" ' on when >0%
        memArray(75) = "01" ' on when >0%
        memArray(76) = "01" ' off when <1%
        memArray(77) = "01" ' off when <1%
        memArray(78) = "01" ' off when <1%
        memArray(79) = "01" ' off when <1%

        ' Merlin Button Settings
        memArray(80) = "11" ' Output1
        memArray(81) = "11" ' Output2

        ' For DALI connection state
        memArray(112) = "AA"

        ' Derfault Displayed Output Type Method
        If bolRelay = True Then
            ' The flags are applied in the order Relay, DSI, Quad, Twin, and the last True flag
            ' wins; for example, DSI and Quad together give "01". With all flags False, slot 114
            ' stays "FF".
            memArray(114) = "00"
        End If
        If bolDSI = True Then
            memArray(114) = "02"
        End If
        If bolQuad = True Then
            memArray(114) = "01"
        End If
        If bolTwin = True Then
            memArray(114) = "09"
        End If

        UnitTypeObj = memArray(114)

        ' GetData passes False, so only SetupNextUnit's call pushes the defaults to the screen.
        If LoadDataToScreen = True Then
            LoadData(memArray)
        End If

        ' Return memArray as a sanity check
        Return memArray
    End Function

    ''' <summary>
    ''' Resets the panel for another unit. It reads unit byte 113 to choose the default set, saves
    ''' the output radio choices before the defaults are loaded and restores them after, then
    ''' assigns QS200 addresses starting at intNextChannelNumber.
    ''' </summary>
    Public Sub SetupNextUnit(ByVal intNextChannelNumber As Integer)
        Dim bolRelay As Boolean = False
        Dim bolDSI As Boolean = False
        Dim bolQuad As Boolean = False
        Dim bolTwin As Boolean = False
        Dim bolOP1Relay As Boolean = False
        Dim bolOP2Relay As Boolean = False
        Dim bolOP1_DSI As Boolean = False

        ' Check Unit Type

        If My.Forms.MisaNor.UnitMemory(113) = "09" Then
            ' Type "09" sets the relay default; the OP1 and OP2 relay buttons are read now, before
            ' SetFactoryDefaults reloads the screen.
            bolRelay = True
            ' Determine combo modes of ck16
            If rbOP1Relay.Checked = True Then
                ' Need to set relay mode in ck16
                bolOP1Relay = True
            End If
            If rbOP2Relay.Checked = True Then
                ' Need to set relay mode in ck16
                bolOP2Relay = True
            End If
        End If

        ' Type "0A" sets the DSI default and records whether OP1 is on DSI rather than DALI.
        If My.Forms.MisaNor.UnitMemory(113) = "0A" Then
            bolDSI = True
            ' Set CK16 Mode
            If rbOP1_DSI.Checked = True Then
                bolOP1_DSI = True
            End If
        End If

        If My.Forms.MisaNor.UnitMemory(113) = "04" Then
            bolQuad = True
            ' Assume All Defaults
        End If

        If My.Forms.MisaNor.UnitMemory(113) = "10" Then
            bolTwin = True
            ' Assume all Defaults
        End If


        ' Set the defaults
        SetFactoryDefaults(True, bolRelay, bolDSI, bolQuad, bolTwin)

        ' Set CK16 Modes
        If bolOP1Relay = True Then
            ' Each output returns to relay only if relay was recorded above, and otherwise goes to
            ' 1-10. For any type other than "09", both outputs end on 1-10, and OP1 ends on DALI
            ' unless the type was "0A" with DSI chosen.
            rbOP1Relay.Checked = True
        Else
            rbOP11To10.Checked = True
        End If
        If bolOP2Relay = True Then
            rbOP2Relay.Checked = True
        Else
            rbOP21To10.Checked = True
        End If
        If bolOP1_DSI = True Then
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If

        ' Set Addresses per Zone Quantity
        If intNextChannelNumber > 255 Then
            ' Addresses run consecutively from intNextChannelNumber, each clamped to 255. Starting
            ' at 253, a quad unit gets 253, 254, 255 and 255.
            Output1QS200Address.Value = 255
        Else
            Output1QS200Address.Value = intNextChannelNumber
        End If

        If intNextChannelNumber > 254 Then
            Output2QS200Address.Value = 255
        Else
            Output2QS200Address.Value = intNextChannelNumber + 1
        End If

        ' Outputs 3 and 4 are renumbered only for type "04" units; for other types they keep their
        ' current values.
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
    ''' CheckedChanged fires on both check and uncheck, so acting only when Checked is True lets
    ''' just the newly selected protocol apply its layout.
    ''' </summary>
    Private Sub rbQS200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbQS200.CheckedChanged
        If rbQS200.Checked = True Then
            ' Hide Merlin Group Addresses
            gbOutput1Merlin.Visible = False
            gbOutput2Merlin.Visible = False
            gbOutput3Merlin.Visible = False
            gbOutput4Merlin.Visible = False

            ' Show QS200 Addresses
            gbOutput1QS200.Visible = True
            gbOutput2QS200.Visible = True
            gbOutput3QS200.Visible = True
            gbOutput4QS200.Visible = True

            SetupTabs("QS200")

        End If
    End Sub

    ''' <summary>
    ''' Merlin is the only mode that shows the Merlin group boxes and hides the QS200 ones.
    ''' </summary>
    Private Sub rbMerlin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMerlin.CheckedChanged
        If rbMerlin.Checked = True Then
            ' Show Merlin Group Addresses
            gbOutput1Merlin.Visible = True
            gbOutput2Merlin.Visible = True
            gbOutput3Merlin.Visible = True
            gbOutput4Merlin.Visible = True

            ' Hide QS200 Addresses
            gbOutput1QS200.Visible = False
            gbOutput2QS200.Visible = False
            gbOutput3QS200.Visible = False
            gbOutput4QS200.Visible = False

            SetupTabs("Merlin")
        End If
    End Sub

    ''' <summary>
    ''' DMX uses the same visible groups as QS200, and only the SetupTabs argument differs.
    ''' </summary>
    Private Sub rbDMX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDMX.CheckedChanged
        If rbDMX.Checked = True Then
            ' Hide Merlin Group Addresses
            gbOutput1Merlin.Visible = False
            gbOutput2Merlin.Visible = False
            gbOutput3Merlin.Visible = False
            gbOutput4Merlin.Visible = False

            ' Show QS200 Addresses
            gbOutput1QS200.Visible = True
            gbOutput2QS200.Visible = True
            gbOutput3QS200.Visible = True
            gbOutput4QS200.Visible = True

            SetupTabs("DMX")
        End If
    End Sub


End Class
