Partial Public Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills the panel from a record of two-character hex strings, indexed up to Data(114), so the
    ''' array needs at least 115 entries. Data(114) selects which output groups are shown and how
    ''' relay and mode data are read.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        '//Set parameters for controlpannel tab
        If chkSequential.Checked = True Then
            ' Every load starts with this box cleared, whatever the last device left in it.
            chkSequential.Checked = False
        End If


        '//Change hardware parameters based on the PIC Device Type
        '//03 - Micro 3[GE-MDN1-3X]
        '//05 - Micro 6[GE-MDN1-6X]
        '//06 - Micro 4[GE-MDN1-4X]
        '//08 - Dynamic 2[GE-0-10-4X]
        '//0A - Micro 2[GE-MDN1-2X]
        '//0B - Dynamic 4[GE-0-10-4X]

        '//Execute the below if PIC device type is 03
        Dim tmpPICDeviceType As String = Data(114)
        ' With the default Option Compare Binary this match is case sensitive. "0a" does not equal
        ' "0A" and would fall to Case Else, which hides every output group.
        Select Case Data(114)

            Case "03"   'Micro 3
                '//Show
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True

                '//Change Radio button Text
                rbOP11To10.Text = "Dimmer"
                ' All eight texts are written on every load of this model because "08", "0C" and
                ' "10" write different texts to the same buttons. The models "06", "02" and "0A"
                ' and unknown types write no text, so the buttons keep whatever text the last load
                ' gave them.
                rbOP21To10.Text = "Dimmer"
                rbOP31To10.Text = "Dimmer"
                rbOP41To10.Text = "Dimmer"
                rbOP1Relay.Text = "Switch Mode"
                rbOP2Relay.Text = "Switch Mode"
                rbOP3Relay.Text = "Switch Mode"
                rbOP4Relay.Text = "Switch Mode"

                '//Set Digital settings
                OP1_OutputSettings_Digital.Visible = False
                ' The digital groups are hidden because this model shows the relay groups in their
                ' place. The models "06", "02" and "0A" do the reverse.
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable All Outputs
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                '//Enable light levels
                OP1LightLevels.Visible = True
                ' Light-level and min/max groups are shown for all four outputs. The values behind
                ' them are loaded after End Select for every model, not in this case.
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True

                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True

                '//RELAY ON
                intHexRelay1On = ConvertHexToPercent(Data(72))
                ' The intHexRelay values are not declared in this method, so they keep the last
                ' loaded levels after LoadData returns. For output n the ON byte is Data(71 + n),
                ' so outputs 2 to 4 read Data(73) to Data(75).
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))

                '//RELAY OFF
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                ' OFF bytes sit four places after the ON bytes. Output n reads its OFF level from
                ' Data(75 + n), so output 1 pairs Data(72) with Data(76) and output 4 pairs
                ' Data(75) with Data(79).
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                '//round and set relay values
                If intHexRelay1On < intHexRelay1Off Then
                End If
                If intHexRelay2On < intHexRelay2Off Then
                End If
                If intHexRelay3On < intHexRelay3Off Then
                End If
                If intHexRelay4On < intHexRelay4Off Then
                End If

                '//Set ON relay values
                vsbOP1RelayOnLevel.Value = (101 - intHexRelay1On)
                ' The bar runs the opposite way from the label: the bar gets 101 minus the percent
                ' and the label gets the percent itself. Example: a level of 80 sets the bar to 21
                ' and shows "80", and 100 sets the bar to 1. There is no Try here, so a level the
                ' bar's range cannot hold raises out of LoadData, and nothing after it is loaded.
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = (101 - intHexRelay2On)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = (101 - intHexRelay3On)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = (101 - intHexRelay4On)
                lblOP4RelayOnLevel.Text = intHexRelay4On

                '//Set OFF relay values
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                ' OFF bars use the same inversion as the ON bars. Example: an OFF level of 20
                ' gives a bar value of 81 and a label of "20".
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                '//COMPARE the relays vs 1-10 Controller
                Dim tmpBinaryString As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)
                ' Pads on the left with zeros, so "101" becomes "00000101" and index 7 is always
                ' bit 0.
                While tmpBinaryString.Length < 8
                    tmpBinaryString = "0" & tmpBinaryString
                End While

                '//When Sequential = 0 then set all to digital
                If Data(12) = "00" Then
                    ' With the all-ones string, each of the four tests below picks the first
                    ' button of its pair. When Data(12) is "00", Data(83) is still parsed but has
                    ' no effect on the mode.
                    tmpBinaryString = "11111111"
                End If

                ' A "1" at this position checks the first button of the pair, and a "0" checks the
                ' Relay/Switch Mode button.
                If CDbl(tmpBinaryString.Substring(7, 1)) = 1 Then
                    ' CDbl turns the single character "0" or "1" into a number before the compare.
                    ' Only positions 7 down to 4, the low four bits, are read, so the high four
                    ' bits of Data(83) never affect the mode.
                    rbOP11To10.Checked = True
                Else
                    rbOP1Relay.Checked = True
                End If
                ' Bits 1, 2 and 3 sit at indices 6, 5 and 4. Example: Data(83) "05" gives
                ' "00000101". Outputs 1 and 3 check the first button, and outputs 2 and 4 check
                ' the relay button.
                If CDbl(tmpBinaryString.Substring(6, 1)) = 1 Then
                    rbOP21To10.Checked = True
                Else
                    rbOP2Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(5, 1)) = 1 Then
                    rbOP31To10.Checked = True
                Else
                    rbOP3Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(4, 1)) = 1 Then
                    rbOP41To10.Checked = True
                Else
                    rbOP4Relay.Checked = True
                End If

                '//Check Sequential Status : Sequential OFF disable changes and lock in relay all settings
                '//Disable everything will show the Sequential checkbox!
                rbOP11To10.Enabled = True
                ' This case enables all eight buttons on both branches of Data(12). Unlike "05"
                ' and "0B", it leaves the mode changeable when Data(12) is "00". It also undoes
                ' any disabling left by an earlier load.
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True
                If Data(12) = "00" Then
                    '//Disable tab controls to prevent unwanted address being
                    '//sent to merlin
                    TabControl1.TabPages.Clear()
                    ' TabPages.Clear removes the pages from TabControl1 without disposing them, so
                    ' the pages held by MisaNor can be added back on any later load.
                    ' TabStore_01_01m_0 is always added first, so only the second tab depends on
                    ' Data(12).
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)

                Else
                    ' Any Data(12) other than the exact string "00" gets TabStore_01_01m_1 as the
                    ' second page.
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)

                End If

            ' Levels and the Data(83) mask are read the same way as in "03". The difference is the
            ' "00" branch of Data(12): it forces the first button of every pair and disables all
            ' eight buttons. The mode then stays fixed until a later load of another Data(12) or
            ' another model enables them again.
            Case "05"   'Micro 6

                '//Show
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True


                '//Change Radio button Text
                rbOP11To10.Text = "Dimmer"
                rbOP21To10.Text = "Dimmer"
                rbOP31To10.Text = "Dimmer"
                rbOP41To10.Text = "Dimmer"
                rbOP1Relay.Text = "Switch Mode"
                rbOP2Relay.Text = "Switch Mode"
                rbOP3Relay.Text = "Switch Mode"
                rbOP4Relay.Text = "Switch Mode"


                '//Set Digital settings
                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable All Outputs
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True

                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True

                '//RELAY ON
                intHexRelay1On = ConvertHexToPercent(Data(72))
                ' These are the same bytes and the same percent conversion as in "03", and the
                ' results go into the same shared intHexRelay values.
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))

                '//RELAY OFF
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                '//round and set relay values
                If intHexRelay1On < intHexRelay1Off Then
                End If
                If intHexRelay2On < intHexRelay2Off Then
                End If
                If intHexRelay3On < intHexRelay3Off Then
                End If
                If intHexRelay4On < intHexRelay4Off Then
                End If

                '//Set ON relay values
                vsbOP1RelayOnLevel.Value = (101 - intHexRelay1On)
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = (101 - intHexRelay2On)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = (101 - intHexRelay3On)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = (101 - intHexRelay4On)
                lblOP4RelayOnLevel.Text = intHexRelay4On

                '//Set OFF relay values
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                '//COMPARE the relays vs 1-10 Controller
                Dim tmpBinaryString As String
                ' Convert.ToInt16 with base 16 reads the two-character byte, and a string that is
                ' not hex throws here. Nothing catches it, so the load stops before the channel,
                ' protocol and level data are read. Example: "0F" gives 15, then "1111", padded to
                ' "00001111", which selects the first button on all four outputs.
                tmpBinaryString = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)
                While tmpBinaryString.Length < 8
                    tmpBinaryString = "0" & tmpBinaryString
                End While

                '//When Sequential = 0 then set all to digital
                If Data(12) = "00" Then
                    tmpBinaryString = "11111111"
                End If

                If CDbl(tmpBinaryString.Substring(7, 1)) = 1 Then
                    rbOP11To10.Checked = True
                Else
                    rbOP1Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(6, 1)) = 1 Then
                    rbOP21To10.Checked = True
                Else
                    rbOP2Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(5, 1)) = 1 Then
                    rbOP31To10.Checked = True
                Else
                    rbOP3Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(4, 1)) = 1 Then
                    rbOP41To10.Checked = True
                Else
                    rbOP4Relay.Checked = True
                End If

                '//Check Sequential Status : Sequential OFF disable changes and lock in relay all settings
                '//Enable everything will show the Sequential checkbox!
                If Data(12) = "00" Then
                    '//Relay
                    rbOP11To10.Checked = True
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True

                    ' The buttons are disabled after being checked, so the forced first-button
                    ' state is what the user sees and cannot alter while Data(12) stays "00".
                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False
                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False


                    '//Disable tab controls to prevent unwanted address being
                    '//sent to merlin

                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)


                Else
                    ' The controls persist between loads, and a Merlin load of a "05" or "0B"
                    ' device disables these buttons. This branch must therefore re-enable them.
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True
                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True
                    ' The page order is the same as in the non-"00" branch of "03":
                    ' TabStore_01_01m_0 first, then TabStore_01_01m_1.
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)

                End If

            ' This model reads no relay bytes. The mode buttons, relay bars and tab pages keep
            ' whatever an earlier load set.
            Case "06"   'Micro 4
                '//Show
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
                ' Showing all four digital groups and no relay groups gives a four-output layout
                ' like "03", with the digital settings in place of the relay settings.
                OP1_OutputSettings_Digital.Visible = True
                OP2_OutputSettings_Digital.Visible = True
                OP3_OutputSettings_Digital.Visible = True
                OP4_OutputSettings_Digital.Visible = True

                '//Enable All Outputs
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True


                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True


            ' Only outputs 1 and 2 are shown, using the digital settings. Relay data and tab pages
            ' are left unchanged.
            Case "02"   'Dynamic 2
                '//Show
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
                OP1_OutputSettings_Digital.Visible = True
                OP2_OutputSettings_Digital.Visible = True
                ' Outputs 3 and 4 hide their digital groups. The same split, with outputs 1 and 2
                ' shown and 3 and 4 hidden, runs through the address, light-level and min/max
                ' groups below.
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable Channel 1 and 2
                Output1Address.Visible = True
                Output2Address.Visible = True
                ' Hiding Output3Address and Output4Address only affects what is shown. The zone,
                ' channel, fade, address and scene values for outputs 3 and 4 are still loaded
                ' from Data after End Select.
                Output3Address.Visible = False
                Output4Address.Visible = False


                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False


            ' Only outputs 1 and 2 get mode and level values here. Outputs 3 and 4 keep the radio
            ' and bar states of the last load, although their button texts are still rewritten
            ' below.
            Case "08" 'Dynamic 2 with relay 2
                '//Show
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                '//Change Radio button Text
                rbOP11To10.Text = "1-10 Controller"
                ' Unlike "0B", which also shows two relay groups, this model labels the pairs
                ' "1-10 Controller" and "Relay".
                rbOP21To10.Text = "1-10 Controller"
                rbOP31To10.Text = "1-10 Controller"
                rbOP41To10.Text = "1-10 Controller"
                rbOP1Relay.Text = "Relay"
                rbOP2Relay.Text = "Relay"
                rbOP3Relay.Text = "Relay"
                rbOP4Relay.Text = "Relay"

                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable Channel 1 and 2
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False


                ' For this model, mode is taken from the levels rather than from the Data(83)
                ' mask. If both ON and OFF are below 2, the output counts as 1-10. Example: ON 1
                ' and OFF 0 give 1-10; ON 1 and OFF 5 give Relay.
                intHexRelay1On = ConvertHexToPercent(Data(72))
                ' Output 1 pairs its ON byte Data(72) with the OFF byte Data(76), the same pairing
                ' the four-output cases use.
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    ' The test is strict. ON 2 with OFF 0 fails it because 2 is not below 2, so
                    ' output 1 goes to Relay and its bars take 99 and 101.
                    rbOP11To10.Checked = True
                    ' In 1-10 mode only the labels are set, to 1. The ON and OFF scrollbars keep
                    ' whatever value an earlier load gave them.
                    lblOP1RelayOnLevel.Text = 1 * 1
                    lblOP1RelayOffLevel.Text = 1 * 1

                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    ' Example: ON 40 and OFF 10 give bar values 61 and 91, with labels "40" and
                    ' "10". There is no Try, so a value outside the bar's range raises out of
                    ' LoadData.
                    vsbOP1RelayOnLevel.Value = (101 - intHexRelay1On)
                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = (101 - intHexRelay1Off)
                End If


                ' Output 2 reads Data(73) and Data(77) and is tested by the same rule as output 1.
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1 * 1
                    lblOP2RelayOffLevel.Text = 1 * 1

                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = (101 - intHexRelay2On)
                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = (101 - intHexRelay2Off)
                End If

                ' All eight buttons are re-enabled, including those for the hidden outputs 3 and
                ' 4, because an earlier "05" or "0B" load in Merlin mode may have disabled them.
                ' This case never touches the tab pages, so they stay as the last load left them.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True


            ' Shows the same two-output digital layout as "02", again with no relay bytes read and
            ' no tab page change.
            Case "0A"   'Micro 2
                '//Show
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
                OP1_OutputSettings_Digital.Visible = True
                OP2_OutputSettings_Digital.Visible = True
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable Channel 1 and 2
                Output1Address.Visible = True
                ' The address, light-level and min/max groups follow the same two-output pattern
                ' as "02".
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False


            ' All four ON and OFF bytes are read and written, even though only outputs 1 and 2 are
            ' visible, so the hidden bars must also accept the values.
            Case "0B"   'Dynamic 4
                '//Show
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                '//Change Radio button Text
                rbOP11To10.Text = "Dimmer"
                ' This model shows two outputs like "08" but uses the Dimmer and Switch Mode texts
                ' of "03" and "05". It takes its mode from the Data(83) mask, not from the levels.
                rbOP21To10.Text = "Dimmer"
                rbOP31To10.Text = "Dimmer"
                rbOP41To10.Text = "Dimmer"
                rbOP1Relay.Text = "Switch Mode"
                rbOP2Relay.Text = "Switch Mode"
                rbOP3Relay.Text = "Switch Mode"
                rbOP4Relay.Text = "Switch Mode"

                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable Channel 1 and 2
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False


                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False


                '//RELAY ON
                intHexRelay1On = ConvertHexToPercent(Data(72))
                ' All four outputs read the same ON and OFF bytes as in "03".
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))

                '//RELAY OFF
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                '//round and set relay values
                If intHexRelay1On < intHexRelay1Off Then
                End If
                If intHexRelay2On < intHexRelay2Off Then
                End If
                If intHexRelay3On < intHexRelay3Off Then
                End If
                If intHexRelay4On < intHexRelay4Off Then
                End If

                '//Set ON relay values
                vsbOP1RelayOnLevel.Value = (101 - intHexRelay1On)
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = (101 - intHexRelay2On)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = (101 - intHexRelay3On)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = (101 - intHexRelay4On)
                lblOP4RelayOnLevel.Text = intHexRelay4On

                '//Set OFF relay values
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                '//COMPARE the relays vs 1-10 Controller
                Dim tmpBinaryString As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)
                While tmpBinaryString.Length < 8
                    tmpBinaryString = "0" & tmpBinaryString
                End While

                '//When Sequential = 0 then set all to digital
                If Data(12) = "00" Then
                    tmpBinaryString = "11111111"
                End If

                ' Outputs 3 and 4 are hidden here, yet they still take a mode from positions 5 and
                ' 4 of the mask, which are bits 2 and 3 of Data(83).
                If CDbl(tmpBinaryString.Substring(7, 1)) = 1 Then
                    rbOP11To10.Checked = True
                Else
                    rbOP1Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(6, 1)) = 1 Then
                    rbOP21To10.Checked = True
                Else
                    rbOP2Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(5, 1)) = 1 Then
                    rbOP31To10.Checked = True
                Else
                    rbOP3Relay.Checked = True
                End If
                If CDbl(tmpBinaryString.Substring(4, 1)) = 1 Then
                    rbOP41To10.Checked = True
                Else
                    rbOP4Relay.Checked = True
                End If


                '//Check Sequential Status : Sequential OFF disable changes and lock in relay all settings
                '//Enable everything will show the Sequential checkbox!
                If Data(12) = "00" Then
                    '//Relay
                    rbOP11To10.Checked = True
                    ' This "00" branch matches the one in "05": it forces the first button,
                    ' disables all eight buttons and makes TabStore_01_01m_2 the second page.
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True

                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False
                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False


                    '//Disable tab controls to prevent unwanted address being
                    '//sent to merlin

                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)


                Else
                    ' This branch re-enables the buttons a previous "00" load may have disabled,
                    ' then rebuilds the tabs with TabStore_01_01m_1 second.
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True
                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)

                End If


            ' Each of the four outputs picks its mode by the same rule: both levels below 2 means
            ' 1-10. The tab pages are not touched.
            Case "0C" 'MicroSp4
                '//Show
                OP1_OutputSettings_Relay.Visible = True
                ' This is the four-output counterpart of "08". It uses the same button texts and
                ' the same below-2 rule, applied to outputs 1 to 4 instead of 1 and 2.
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True

                '//Change Radio button Text
                rbOP11To10.Text = "1-10 Controller"
                rbOP21To10.Text = "1-10 Controller"
                rbOP31To10.Text = "1-10 Controller"
                rbOP41To10.Text = "1-10 Controller"
                rbOP1Relay.Text = "Relay"
                rbOP2Relay.Text = "Relay"
                rbOP3Relay.Text = "Relay"
                rbOP4Relay.Text = "Relay"

                '//Set Digital settings
                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable All Outputs
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True


                '//RELAY ON
                intHexRelay1On = ConvertHexToPercent(Data(72))
                ' Output 1 reads Data(72) and Data(76). Only the Relay branch writes the bars, so
                ' in 1-10 mode the bars keep their earlier positions.
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1 * 1
                    lblOP1RelayOffLevel.Text = 1 * 1

                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = (101 - intHexRelay1On)
                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = (101 - intHexRelay1Off)
                End If


                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1 * 1
                    lblOP2RelayOffLevel.Text = 1 * 1

                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = (101 - intHexRelay2On)
                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = (101 - intHexRelay2Off)
                End If

                ' Output 3 reads Data(74) and Data(78), the third ON byte and its matching OFF
                ' byte.
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                If intHexRelay3On < 2 And intHexRelay3Off < 2 Then
                    rbOP31To10.Checked = True
                    lblOP3RelayOnLevel.Text = 1 * 1
                    lblOP3RelayOffLevel.Text = 1 * 1

                Else
                    rbOP3Relay.Checked = True
                    lblOP3RelayOnLevel.Text = intHexRelay3On
                    vsbOP3RelayOnLevel.Value = (101 - intHexRelay3On)
                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = (101 - intHexRelay3Off)
                End If

                ' Output 4 reads Data(75) and Data(79), the last pair of the relay block.
                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay4Off = ConvertHexToPercent(Data(79))
                If intHexRelay4On < 2 And intHexRelay4Off < 2 Then
                    rbOP41To10.Checked = True
                    lblOP4RelayOnLevel.Text = 1 * 1
                    lblOP4RelayOffLevel.Text = 1 * 1

                Else
                    rbOP4Relay.Checked = True
                    lblOP4RelayOnLevel.Text = intHexRelay4On
                    vsbOP4RelayOnLevel.Value = (101 - intHexRelay4On)
                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = (101 - intHexRelay4Off)
                End If


                ' No Data(83) mask and no Data(12) test are used here. The buttons are enabled
                ' whatever the protocol, and the mode depends only on the levels.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True


            ' Shows two outputs but reads the relay bytes of all four through the rule of both
            ' levels below 2, so the hidden outputs 3 and 4 still get mode and level values.
            Case "10" 'Dynamic 2 MS
                '//Show
                OP1_OutputSettings_Relay.Visible = True
                ' The visible layout, the button texts and the final enabling all match "08".
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                '//Change Radio button Text
                rbOP11To10.Text = "1-10 Controller"
                rbOP21To10.Text = "1-10 Controller"
                rbOP31To10.Text = "1-10 Controller"
                rbOP41To10.Text = "1-10 Controller"
                rbOP1Relay.Text = "Relay"
                rbOP2Relay.Text = "Relay"
                rbOP3Relay.Text = "Relay"
                rbOP4Relay.Text = "Relay"

                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//Enable Channel 1 and 2
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                '//Enable light levels
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False


                '//Enable light levels max/min
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False


                ' Outputs 1 and 2 are handled exactly as in "08", with the same bytes and the same
                ' strict below-2 test.
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1 * 1
                    lblOP1RelayOffLevel.Text = 1 * 1

                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = (101 - intHexRelay1On)
                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = (101 - intHexRelay1Off)
                End If


                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1 * 1
                    lblOP2RelayOffLevel.Text = 1 * 1

                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = (101 - intHexRelay2On)
                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = (101 - intHexRelay2Off)
                End If


                ' Output 3 is hidden, but in Relay mode its bars are still written. A level
                ' outside their range raises out of LoadData just as it would for a visible
                ' output.
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                If intHexRelay3On < 2 And intHexRelay3Off < 2 Then
                    rbOP31To10.Checked = True
                    lblOP3RelayOnLevel.Text = 1 * 1
                    lblOP3RelayOffLevel.Text = 1 * 1

                Else
                    rbOP3Relay.Checked = True
                    lblOP3RelayOnLevel.Text = intHexRelay3On
                    vsbOP3RelayOnLevel.Value = (101 - intHexRelay3On)
                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = (101 - intHexRelay3Off)
                End If


                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay4Off = ConvertHexToPercent(Data(79))
                If intHexRelay4On < 2 And intHexRelay4Off < 2 Then
                    rbOP41To10.Checked = True
                    lblOP4RelayOnLevel.Text = 1 * 1
                    lblOP4RelayOffLevel.Text = 1 * 1

                Else
                    rbOP4Relay.Checked = True
                    lblOP4RelayOnLevel.Text = intHexRelay4On
                    vsbOP4RelayOnLevel.Value = (101 - intHexRelay4On)
                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = (101 - intHexRelay4Off)
                End If
                ' All eight buttons are enabled, so a mode forced and disabled by an earlier "05"
                ' or "0B" load does not persist into this model.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True


            ' An unknown type hides every group. Radio states, relay values and tab pages from the
            ' last load remain as they were.
            Case Else
                Dim TmpCase As Object = Data(114)
                '//Disable sending fade & delay as PIC Device type is unknow
                OP1_OutputSettings_Relay.Visible = False
                ' The relay and digital groups are all hidden, so no fade or level settings are
                ' shown for any output.
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                '//disable channel 1 and 2
                Output1Address.Visible = False
                Output2Address.Visible = False
                Output3Address.Visible = False
                Output4Address.Visible = False


                '//Disable light levels
                OP1LightLevels.Visible = False
                OP2LightLevels.Visible = False
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False


                '//Disable light levels max/min
                gb_OP1_MinMax.Visible = False
                gb_OP2_MinMax.Visible = False
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False

        End Select


        '//Channel Enable''disable
        Dim ChanEnabled As Int16 = Convert.ToInt16(Data(11), 16)
        ' Data(11) is parsed as hex with no Try, so a byte that is not hex ends the load here.
        ' Example: "0D" gives 13, and then "1101".
        Dim ChanEnabledAsBinString As String = Convert.ToString(ChanEnabled, 2)
        ' Padding to four digits ensures Substring(Length - 4, 1) never starts before the string.
        ' Example: "02" gives "10", which becomes "0010".
        While ChanEnabledAsBinString.Length < 4
            ChanEnabledAsBinString = "0" & ChanEnabledAsBinString
        End While
        ' Each bit is read by counting from the end of the string, so values wider than four
        ' binary digits still map their low four bits to outputs 1 to 4.
        If ChanEnabledAsBinString.Substring(ChanEnabledAsBinString.Length - 1, 1) = "0" Then
            ' A "0" bit checks the disable box and a "1" clears it. Example: "1101" leaves outputs
            ' 1, 3 and 4 enabled and disables output 2.
            chk_DisableOuput_1.Checked = True
        Else
            chk_DisableOuput_1.Checked = False
        End If

        If ChanEnabledAsBinString.Substring(ChanEnabledAsBinString.Length - 2, 1) = "0" Then
            chk_DisableOuput_2.Checked = True
        Else
            chk_DisableOuput_2.Checked = False
        End If

        If ChanEnabledAsBinString.Substring(ChanEnabledAsBinString.Length - 3, 1) = "0" Then
            chk_DisableOuput_3.Checked = True
        Else
            chk_DisableOuput_3.Checked = False
        End If

        If ChanEnabledAsBinString.Substring(ChanEnabledAsBinString.Length - 4, 1) = "0" Then
            chk_DisableOuput_4.Checked = True
        Else
            chk_DisableOuput_4.Checked = False
        End If


        '//Create a temp variable to hold data(12) which is the protocol setting
        '//00 = Merlin
        '//01 = QS200
        '//02 = DMX
        Dim tmpProtocolNumber As String
        ' Any value outside "00" to "02" selects QS200. Data(82) below may still change which
        ' button ends up checked.
        tmpProtocolNumber = Data(12)
        Select Case tmpProtocolNumber
            Case "00"
                ' rbMerlin is chosen only for the exact string "00". This is the same value that
                ' gave the relay cases their forced first-button, second-tab layout.
                rbMerlin.Checked = True
            Case "01"
                rbQS200.Checked = True
            Case "02"
                rbDMX.Checked = True
            Case Else
                rbQS200.Checked = True
        End Select


        '//data(13) is the dsi/dali setting
        '//00 = DSI
        '//01 = DALI
        If Data(13) = "00" Then
            ' Any value other than the exact string "00" checks rbOP1_DALI.
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If


        '//Pass level values into variables
        strChan1Scene1Level = Data(16)
        ' The strChan level strings are not local, so they keep this record's raw bytes after
        ' LoadData returns. Scene n of output 1 reads Data(15 + n), which spans Data(16) to
        ' Data(23).
        strChan1Scene2Level = Data(17)
        strChan1Scene3Level = Data(18)
        strChan1Scene4Level = Data(19)
        strChan1Scene5Level = Data(20)
        strChan1Scene6Level = Data(21)
        strChan1Scene7Level = Data(22)
        strChan1Scene8Level = Data(23)


        '//Channel 1, Scene 1
        Try
            ' The byte scales from 0 to 255 down to 0 to 100 as a Double, and the assignment
            ' rounds it to an Integer. Example: "80" is 128, which gives 50.196 and then 50; "FF"
            ' gives 100.
            hsbOP1Scene1.Value = (100 / 255 * Convert.ToInt16(strChan1Scene1Level, 16))
        Catch ex As Exception
            ' The fallback expression multiplies by 0.0, so it always sets 0. The Try covers both
            ' a byte that is not hex and a result the bar rejects, so either one resets only this
            ' bar and the load continues.
            hsbOP1Scene1.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 2
        Try
            ' The same scaling applies here. Example: "33" is 51, which gives 20.0 and then 20,
            ' and "00" gives 0.
            hsbOP1Scene2.Value = (100 / 255 * Convert.ToInt16(strChan1Scene2Level, 16))
        Catch ex As Exception
            hsbOP1Scene2.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 3
        Try
            hsbOP1Scene3.Value = (100 / 255 * Convert.ToInt16(strChan1Scene3Level, 16))
        Catch ex As Exception
            hsbOP1Scene3.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 4
        Try
            hsbOP1Scene4.Value = (100 / 255 * Convert.ToInt16(strChan1Scene4Level, 16))
        Catch ex As Exception
            hsbOP1Scene4.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 5
        Try
            hsbOP1Scene5.Value = (100 / 255 * Convert.ToInt16(strChan1Scene5Level, 16))
        Catch ex As Exception
            hsbOP1Scene5.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 6
        Try
            hsbOP1Scene6.Value = (100 / 255 * Convert.ToInt16(strChan1Scene6Level, 16))
        Catch ex As Exception
            hsbOP1Scene6.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 7
        Try
            hsbOP1Scene7.Value = (100 / 255 * Convert.ToInt16(strChan1Scene7Level, 16))
        Catch ex As Exception
            hsbOP1Scene7.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 1, Scene 8
        Try
            hsbOP1Scene8.Value = (100 / 255 * Convert.ToInt16(strChan1Scene8Level, 16))
        Catch ex As Exception
            hsbOP1Scene8.Value = (255 / 100 * 0.0)
        End Try


        '//Pass level values into variables
        strChan2Scene1Level = Data(24)
        ' Output 2 reads Data(24) to Data(31), with scene n at Data(23 + n).
        strChan2Scene2Level = Data(25)
        strChan2Scene3Level = Data(26)
        strChan2Scene4Level = Data(27)
        strChan2Scene5Level = Data(28)
        strChan2Scene6Level = Data(29)
        strChan2Scene7Level = Data(30)
        strChan2Scene8Level = Data(31)


        '//Channel 2, Scene 1
        Try
            ' Each scene has its own Try, so one bad byte zeroes only that scene's bar and leaves
            ' the other seven as loaded.
            hsbOP2Scene1.Value = (100 / 255 * Convert.ToInt16(strChan2Scene1Level, 16))
        Catch ex As Exception
            hsbOP2Scene1.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 2
        Try
            hsbOP2Scene2.Value = (100 / 255 * Convert.ToInt16(strChan2Scene2Level, 16))
        Catch ex As Exception
            hsbOP2Scene2.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 3
        Try
            hsbOP2Scene3.Value = (100 / 255 * Convert.ToInt16(strChan2Scene3Level, 16))
        Catch ex As Exception
            hsbOP2Scene3.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 4
        Try
            hsbOP2Scene4.Value = (100 / 255 * Convert.ToInt16(strChan2Scene4Level, 16))
        Catch ex As Exception
            hsbOP2Scene4.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 5
        Try
            hsbOP2Scene5.Value = (100 / 255 * Convert.ToInt16(strChan2Scene5Level, 16))
        Catch ex As Exception
            hsbOP2Scene5.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 6
        Try
            hsbOP2Scene6.Value = (100 / 255 * Convert.ToInt16(strChan2Scene6Level, 16))
        Catch ex As Exception
            hsbOP2Scene6.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 7
        Try
            hsbOP2Scene7.Value = (100 / 255 * Convert.ToInt16(strChan2Scene7Level, 16))
        Catch ex As Exception
            hsbOP2Scene7.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 2, Scene 8
        Try
            hsbOP2Scene8.Value = (100 / 255 * Convert.ToInt16(strChan2Scene8Level, 16))
        Catch ex As Exception
            hsbOP2Scene8.Value = (255 / 100 * 0.0)
        End Try

        '//Channel 3
        strChan3Scene2Level = Data(33)
        strChan3Scene3Level = Data(34)
        ' Scene 1 is assigned after scenes 2 and 3, but the order has no effect because no bar is
        ' set until all eight strings for output 3 are stored. Output 3 uses Data(32) to Data(39).
        strChan3Scene1Level = Data(32)
        strChan3Scene4Level = Data(35)
        strChan3Scene5Level = Data(36)
        strChan3Scene6Level = Data(37)
        strChan3Scene7Level = Data(38)
        strChan3Scene8Level = Data(39)


        '//Channel 3, Scene 1
        Try
            hsbOP3Scene1.Value = (100 / 255 * Convert.ToInt16(strChan3Scene1Level, 16))
        Catch ex As Exception
            hsbOP3Scene1.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 2
        Try
            hsbOP3Scene2.Value = (100 / 255 * Convert.ToInt16(strChan3Scene2Level, 16))
        Catch ex As Exception
            hsbOP3Scene2.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 3
        Try
            hsbOP3Scene3.Value = (100 / 255 * Convert.ToInt16(strChan3Scene3Level, 16))
        Catch ex As Exception
            hsbOP3Scene3.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 4
        Try
            hsbOP3Scene4.Value = (100 / 255 * Convert.ToInt16(strChan3Scene4Level, 16))
        Catch ex As Exception
            hsbOP3Scene4.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 5
        Try
            hsbOP3Scene5.Value = (100 / 255 * Convert.ToInt16(strChan3Scene5Level, 16))
        Catch ex As Exception
            hsbOP3Scene5.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 6
        Try
            hsbOP3Scene6.Value = (100 / 255 * Convert.ToInt16(strChan3Scene6Level, 16))
        Catch ex As Exception
            hsbOP3Scene6.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 7
        Try
            hsbOP3Scene7.Value = (100 / 255 * Convert.ToInt16(strChan3Scene7Level, 16))
        Catch ex As Exception
            hsbOP3Scene7.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 3, Scene 8
        Try
            hsbOP3Scene8.Value = (100 / 255 * Convert.ToInt16(strChan3Scene8Level, 16))
        Catch ex As Exception
            hsbOP3Scene8.Value = (255 / 100 * 0.0)
        End Try


        '//Pass level values into variables
        strChan4Scene1Level = Data(40)
        ' Output 4 uses Data(40) to Data(47). This completes the scene block, which runs from
        ' Data(16) to Data(47) across the four outputs.
        strChan4Scene2Level = Data(41)
        strChan4Scene3Level = Data(42)
        strChan4Scene4Level = Data(43)
        strChan4Scene5Level = Data(44)
        strChan4Scene6Level = Data(45)
        strChan4Scene7Level = Data(46)
        strChan4Scene8Level = Data(47)


        '//Channel 4, Scene 1
        Try
            ' Output 4's bars are scaled and guarded the same way as the other outputs, so every
            ' scene bar is set before Update_Light_Level_Labels reads them.
            hsbOP4Scene1.Value = (100 / 255 * Convert.ToInt16(strChan4Scene1Level, 16))
        Catch ex As Exception
            hsbOP4Scene1.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 2
        Try
            hsbOP4Scene2.Value = (100 / 255 * Convert.ToInt16(strChan4Scene2Level, 16))
        Catch ex As Exception
            hsbOP4Scene2.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 3
        Try
            hsbOP4Scene3.Value = (100 / 255 * Convert.ToInt16(strChan4Scene3Level, 16))
        Catch ex As Exception
            hsbOP4Scene3.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 4
        Try
            hsbOP4Scene4.Value = (100 / 255 * Convert.ToInt16(strChan4Scene4Level, 16))
        Catch ex As Exception
            hsbOP4Scene4.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 5
        Try
            hsbOP4Scene5.Value = (100 / 255 * Convert.ToInt16(strChan4Scene5Level, 16))
        Catch ex As Exception
            hsbOP4Scene5.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 6
        Try
            hsbOP4Scene6.Value = (100 / 255 * Convert.ToInt16(strChan4Scene6Level, 16))
        Catch ex As Exception
            hsbOP4Scene6.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 7
        Try
            hsbOP4Scene7.Value = (100 / 255 * Convert.ToInt16(strChan4Scene7Level, 16))
        Catch ex As Exception
            hsbOP4Scene7.Value = (255 / 100 * 0.0)
        End Try
        '//Channel 4, Scene 8
        Try
            hsbOP4Scene8.Value = (100 / 255 * Convert.ToInt16(strChan4Scene8Level, 16))
        Catch ex As Exception
            hsbOP4Scene8.Value = (255 / 100 * 0.0)
        End Try

        ' Called only after all 32 scene bars hold their loaded values.
        Call Update_Light_Level_Labels()

        '//Channel 1
        '//channel field : 32
        Try
            ' A parse failure or a value the control rejects sets zone 1.
            Output1Zone.Value = Convert.ToInt16(Data(52), 16)
        Catch ex As Exception
            ' Zones for outputs 1 to 4 are in Data(52) to Data(55), one byte each. Example: "0A"
            ' sets zone 10.
            Output1Zone.Value = 1
        End Try
        '//Channel 2
        '//Channel field : 33
        Try
            Output2Zone.Value = Convert.ToInt16(Data(53), 16)
        Catch ex As Exception
            Output2Zone.Value = 1
        End Try

        '//Channel 3
        '//channel field : 34
        Try
            Output3Zone.Value = Convert.ToInt16(Data(54), 16)
        Catch ex As Exception
            Output3Zone.Value = 1
        End Try

        '//Channel 4
        '//channel field : 35
        Try
            Output4Zone.Value = Convert.ToInt16(Data(55), 16)
        Catch ex As Exception
            Output4Zone.Value = 1
        End Try


        '//set master channel numbers
        Try
            '//Master/slave Chan 1
            '//Output1Channel
            '//channel field : 36
            Output1Channel.Value = Convert.ToInt16(Data(56), 16)
            ' Channel 1 marks the output as master. Example: "01" checks Output1Master, and "03"
            ' sets channel 3 and clears it.
            If Output1Channel.Value = 1 Then
                Output1Master.Checked = True
            Else
                Output1Master.Checked = False
            End If
        Catch ex As Exception
            ' On failure the channel goes to 1 but the master box is cleared. A parsed "01" checks
            ' the box, whereas a failed parse that also ends on channel 1 does not.
            Output1Channel.Value = 1
            Output1Master.Checked = False
        End Try


        Try
            '//Master/slave Chan 2
            '//Output2Channel
            '//Channel field : 37
            Output2Channel.Value = Convert.ToInt16(Data(57), 16)
            ' Outputs 2 to 4 read their channels from Data(57) to Data(59) and apply the same
            ' master rule.
            If Output2Channel.Value = 1 Then
                Output2Master.Checked = True
            Else
                Output2Master.Checked = False
            End If
        Catch ex As Exception
            Output2Channel.Value = 1
            Output2Master.Checked = False
        End Try

        Try
            '//Master/slave Chan 3
            '//Output3Channel
            '//Channel field : 38
            Output3Channel.Value = Convert.ToInt16(Data(58), 16)
            If Output3Channel.Value = 1 Then
                Output3Master.Checked = True
            Else
                Output3Master.Checked = False
            End If
        Catch ex As Exception
            Output3Channel.Value = 1
            Output3Master.Checked = False
        End Try

        Try
            '//Master/slave Chan 4
            '//Output4Channel
            '//Channel field : 39
            Output4Channel.Value = Convert.ToInt16(Data(59), 16)
            If Output4Channel.Value = 1 Then
                Output4Master.Checked = True
            Else
                Output4Master.Checked = False
            End If
        Catch ex As Exception
            Output4Channel.Value = 1
            Output4Master.Checked = False
        End Try


        '//Ramp Fade
        '//Output1Fade
        '//Channel field : 40
        Try
            ' A parse failure or a value the control rejects sets fade 1.
            Output1Fade.Value = Convert.ToInt16(Data(60), 16)
        Catch ex As Exception
            ' Fades for outputs 1 to 4 are in Data(60) to Data(63). They use the same fallback as
            ' the zones.
            Output1Fade.Value = 1
        End Try
        '//Output2Fade
        '//Channel field : 41
        Try
            Output2Fade.Value = Convert.ToInt16(Data(61), 16)
        Catch ex As Exception
            Output2Fade.Value = 1
        End Try
        '//Output3Fade
        '//Channel field : 42
        Try
            Output3Fade.Value = Convert.ToInt16(Data(62), 16)
        Catch ex As Exception
            Output3Fade.Value = 1
        End Try
        '//Output4Fade
        '//Channel field : 43
        Try
            Output4Fade.Value = Convert.ToInt16(Data(63), 16)
        Catch ex As Exception
            Output4Fade.Value = 1
        End Try


        '//Channel 1
        '//Field 44 & 45
        Dim tmpStrAddress As String = Data(64) & Data(65)
        ' The two bytes are joined high byte first. Example: Data(64) "01" and Data(65) "2C" make
        ' "012C", which is 300. Convert.ToInt16 reads four hex digits as a signed value, so "8000"
        ' to "FFFF" come out negative ("FFFF" is -1). If the control rejects such a value, the
        ' catch sets 1.
        Try
            Output1QS200Address.Value = Convert.ToInt16(tmpStrAddress, 16)
        Catch ex As Exception
            Output1QS200Address.Value = 1
        End Try
        '//Channel 2
        tmpStrAddress = Data(66) & Data(67)
        ' Output 2 uses Data(66) and Data(67) in the same high-then-low order. Outputs 3 and 4
        ' follow at Data(68) and Data(69), then Data(70) and Data(71).
        Try
            Output2QS200Address.Value = Convert.ToInt16(tmpStrAddress, 16)
        Catch ex As Exception
            Output2QS200Address.Value = 1
        End Try

        '//Channel 3
        tmpStrAddress = Data(68) & Data(69)
        Try
            Output3QS200Address.Value = Convert.ToInt16(tmpStrAddress, 16)
        Catch ex As Exception
            Output3QS200Address.Value = 1
        End Try
        '//Channel 4
        tmpStrAddress = Data(70) & Data(71)
        Try
            Output4QS200Address.Value = Convert.ToInt16(tmpStrAddress, 16)
        Catch ex As Exception
            Output4QS200Address.Value = 1
        End Try


        '//Disable rb
        rbMerlin.Visible = False
        ' All three protocol buttons are hidden first, so each Data(82) case only needs to show
        ' the ones it allows. Every case shows at least one.
        rbQS200.Visible = False
        rbDMX.Visible = False


        '// 0 - Show All
        '// 1 - Merlin
        '// 2 - QS-200/Talritro
        '// 3 - Merlin/QS-200
        '// 4 - DMX
        '// 5 - Merlin/DMX
        '// 6 - QS-200/DMX
        '//Force selected checkbox to be checked
        Select Case Convert.ToInt16(Data(82), 16)
            ' Data(82) is parsed as hex with no Try. Case 1 allows only rbMerlin, so it is shown
            ' and checked whatever Data(12) chose. Example: Data(12) "02" with Data(82) "01" ends
            ' with rbMerlin checked.
            Case 1
                rbMerlin.Visible = True
                If rbMerlin.Checked = False Then
                    rbMerlin.Checked = True
                End If
            Case 2
                ' Case 2 allows only rbQS200, so a Merlin or DMX choice from Data(12) is replaced
                ' by rbQS200.
                rbQS200.Visible = True
                If rbQS200.Checked = False Then
                    rbQS200.Checked = True
                End If
            ' Case 3 keeps a Merlin or QS200 choice from Data(12) and moves only a DMX choice to
            ' rbQS200. Example: Data(12) "02" with Data(82) "03" ends on rbQS200.
            Case 3
                rbMerlin.Visible = True
                rbQS200.Visible = True
                If rbDMX.Checked = True Then
                    rbQS200.Checked = True
                End If
            Case 4
                ' Case 4 allows only rbDMX, so it is shown and checked regardless of Data(12).
                rbDMX.Visible = True
                If rbDMX.Checked = False Then
                    rbDMX.Checked = True
                End If
            ' Case 5 keeps a Merlin or DMX choice and moves a QS200 choice to rbDMX. Data(12)
            ' values outside "00" to "02" checked rbQS200 above, so with Data(82) 5 they end on
            ' rbDMX.
            Case 5
                rbMerlin.Visible = True
                rbDMX.Visible = True
                If rbQS200.Checked = True Then
                    rbDMX.Checked = True
                End If
            ' Case 6 keeps a QS200 or DMX choice and moves a Merlin choice to rbQS200.
            Case 6
                rbQS200.Visible = True
                rbDMX.Visible = True
                If rbMerlin.Checked = True Then
                    rbQS200.Checked = True
                End If
            ' Case Else covers 0 and any value above 6, such as "0A", which is 10. It shows all
            ' three buttons and leaves the Data(12) choice as it is.
            Case Else
                rbMerlin.Visible = True
                rbQS200.Visible = True
                rbDMX.Visible = True
        End Select


        '//Min and Max Levels
        vsb_MinLevel_OP1.Value = 255 - Convert.ToInt16(Data(84), 16)
        ' Minimum levels for outputs 1 to 4 come from Data(84) to Data(87). The bar is inverted
        ' against 255: "1A" is 26, so the bar gets 229 and the label "26", and "FF" puts the bar
        ' at 0. There is no Try, so a byte that is not hex ends the load here.
        lbl_MinLevel_OP1.Text = Convert.ToInt16(Data(84), 16)

        vsb_MinLevel_OP2.Value = 255 - Convert.ToInt16(Data(85), 16)
        lbl_MinLevel_OP2.Text = Convert.ToInt16(Data(85), 16)

        vsb_MinLevel_OP3.Value = 255 - Convert.ToInt16(Data(86), 16)
        lbl_MinLevel_OP3.Text = Convert.ToInt16(Data(86), 16)

        vsb_MinLevel_OP4.Value = 255 - Convert.ToInt16(Data(87), 16)
        lbl_MinLevel_OP4.Text = Convert.ToInt16(Data(87), 16)

        ' Maximum levels come from Data(88) to Data(91) and use the same inversion. Example: "E6"
        ' is 230, which gives a bar value of 25 and a label of "230".
        vsb_MaxLevel_OP1.Value = 255 - Convert.ToInt16(Data(88), 16)
        lbl_MaxLevel_OP1.Text = Convert.ToInt16(Data(88), 16)

        vsb_MaxLevel_OP2.Value = 255 - Convert.ToInt16(Data(89), 16)
        lbl_MaxLevel_OP2.Text = Convert.ToInt16(Data(89), 16)

        vsb_MaxLevel_OP3.Value = 255 - Convert.ToInt16(Data(90), 16)
        lbl_MaxLevel_OP3.Text = Convert.ToInt16(Data(90), 16)

        vsb_MaxLevel_OP4.Value = 255 - Convert.ToInt16(Data(91), 16)
        lbl_MaxLevel_OP4.Text = Convert.ToInt16(Data(91), 16)

        '//Force match checkboxes to uncheck
        chk_ForceMatchChan1.Checked = False

        ' True is the only value returned. Any failure not caught above surfaces as an exception
        ' instead, so a bad record cannot be detected from the return value.
        Return True
    End Function


End Class
