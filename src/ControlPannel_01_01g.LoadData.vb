Partial Public Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This fills the panel from Data, the stored settings as hex strings indexed by field
    ''' position. It reads positions 11 to 83 and 114, so Data needs at least 115 entries. Data(114)
    ''' picks the channel mode, and the mode decides which per-output panels are visible and how the
    ''' output modes are read.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean

        Dim Channel_Mode As String = Data(114)

        ' Every case sets the Visible property of all sixteen per-output groups: four relay
        ' panels, four digital panels, four address groups and four light-level groups. So no
        ' visibility survives from an earlier load. Data(114) is matched as text, so "3" does not
        ' match "03". An exception inside any case, such as a bar rejecting a level, leaves
        ' everything after this Select unloaded, including the disable boxes, scene levels and
        ' protocol radios.
        Select Case Data(114)

            Case "03"

                ' Modes 03 and 05 run the same steps up to the handling of Data(12) "00". Both
                ' show all four relay panels and read the thresholds and the Data(83) bits for
                ' every output.
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True

                ' Modes 08, 0C and 10 relabel these same radio buttons, so modes 03, 05 and 0B
                ' must set the text again on every load. The digital and unknown modes set no
                ' text, so they leave whatever the last load wrote.
                rbOP11To10.Text = "Dimmer"
                rbOP21To10.Text = "Dimmer"
                rbOP31To10.Text = "Dimmer"
                rbOP41To10.Text = "Dimmer"

                rbOP1Relay.Text = "Switch Mode"
                rbOP2Relay.Text = "Switch Mode"
                rbOP3Relay.Text = "Switch Mode"
                rbOP4Relay.Text = "Switch Mode"

                ' No case shows both the relay panel and the digital panel of the same output.
                ' When one set is made visible, the matching panels of the other set are hidden.
                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True

                ' Data(72) to Data(75) are the on thresholds and Data(76) to Data(79) the off
                ' thresholds of outputs 1 to 4, each turned into a level by ConvertHexToPercent.
                ' The results are kept in the intHexRelay fields, which stay set after the load
                ' and are not reset by the modes that skip them.
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))

                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                If intHexRelay1On >= intHexRelay1Off Then
                End If

                If intHexRelay2On >= intHexRelay2Off Then
                End If

                If intHexRelay3On >= intHexRelay3Off Then
                End If

                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' The vertical bars are inverted: Value = 101 - level, so level 100 gives Value 1
                ' near the top and level 1 gives Value 100. The result must lie within the bar's
                ' Minimum..Maximum, or the setter throws, and nothing here catches it.
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                ' Assigning the integer level to Text relies on VB's implicit number-to-string
                ' conversion, which needs Option Strict off. The label shows the level itself, not
                ' the inverted bar value, so level 30 shows "30" while the bar gets 71.
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                ' The off thresholds use the same inversion. For example, level 10 sets the bar to
                ' 91 and the label to "10".
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off

                ' Data(83) holds one mode bit per output, with bit 0 for output 1. The hex is
                ' turned into binary text and padded to 8 characters, so index 7 is bit 0 and
                ' index 4 is bit 3. For example, "05" becomes "00000101", which puts outputs 1 and
                ' 3 in Dimmer and outputs 2 and 4 in Switch Mode. A value above FF gives more than
                ' 8 characters and shifts these positions.
                Dim strBinValue As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)

                ' Convert.ToString drops leading zeros, so "01" becomes "1". Padding to eight
                ' characters keeps the fixed indexes 4 to 7 valid, and without it Substring(7, 1)
                ' would throw for any value below 80 hex. The Data(83) parse above has no Try, so
                ' malformed text throws out of LoadData.
                While strBinValue.Length < 8
                    strBinValue = "0" + strBinValue
                End While

                ' Data(12) "00" is Merlin, and under Merlin every output is shown as Dimmer
                ' whatever Data(83) holds.
                If Data(12) = "00" Then strBinValue = "11111111"

                ' This compares the one-character string with the number 1, so VB converts the
                ' text to a number first. "1" matches and "0" does not.
                If strBinValue.Substring(7, 1) = 1 Then
                    rbOP11To10.Checked = True
                Else
                    ' Each output's pair has one radio checked on every pass through this case, so
                    ' a selection from an earlier load is replaced.
                    rbOP1Relay.Checked = True
                End If

                ' Index 6 is bit 1, for output 2. With "0A", padded to "00001010", index 6 is "1",
                ' so output 2 is checked as Dimmer, and output 1 at index 7 falls to Switch Mode.
                If strBinValue.Substring(6, 1) = 1 Then
                    rbOP21To10.Checked = True
                Else
                    rbOP2Relay.Checked = True
                End If

                ' Index 5 is bit 2, for output 3, and index 4 below is bit 3, for output 4. Bits 4
                ' to 7 of Data(83), at indexes 0 to 3, are never read.
                If strBinValue.Substring(5, 1) = 1 Then
                    rbOP31To10.Checked = True
                Else
                    rbOP3Relay.Checked = True
                End If

                If strBinValue.Substring(4, 1) = 1 Then
                    rbOP41To10.Checked = True
                Else
                    rbOP4Relay.Checked = True
                End If

                ' In mode 03 the mode radios stay enabled even under Merlin, unlike modes 05 and
                ' 0B.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

                If Data(12) = "00" Then
                    ' The tab set is rebuilt from the stored pages on every load, so pages from an
                    ' earlier load never remain and the order is fixed. In mode 03, Merlin adds
                    ' the third page after the usual two.
                    TabControl1.TabPages.Clear()
                    ' Clear removes the pages from TabControl1, and the same page objects are
                    ' added back from MisaNor, so the page order depends only on the order of
                    ' these Add calls.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    ' Without Data(12) "00" the layout is pages _0 and _1, the same as modes 05
                    ' and 0B without it.
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If

            ' Mode 05 differs from 03 only after the Data(83) decoding. With Data(12) "00" it
            ' forces Dimmer, locks the radios and shows pages _0 and _2, instead of adding _2 as a
            ' third page.
            Case "05"

                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True

                rbOP11To10.Text = "Dimmer"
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

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True

                ' These are the same positions as in mode 03: Data(72) to Data(75) for on and
                ' Data(76) to Data(79) for off, for all four outputs.
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))

                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                If intHexRelay1On >= intHexRelay1Off Then
                End If

                If intHexRelay2On >= intHexRelay2Off Then
                End If

                If intHexRelay3On >= intHexRelay3Off Then
                End If

                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' Every bar is assigned, so any level that maps outside a bar's Minimum..Maximum
                ' throws here, before Data(83) is read.
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off

                ' Data(83) is decoded exactly as in mode 03, with index 7 for output 1 down to
                ' index 4 for output 4.
                Dim strBinValue As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)

                While strBinValue.Length < 8
                    strBinValue = "0" + strBinValue
                End While

                If Data(12) = "00" Then strBinValue = "11111111"

                ' With Data(12) "00" the string is already all ones, so these checks choose
                ' Dimmer. The block below then sets the same checks again before disabling the
                ' radios.
                If strBinValue.Substring(7, 1) = 1 Then
                    rbOP11To10.Checked = True
                Else
                    rbOP1Relay.Checked = True
                End If

                If strBinValue.Substring(6, 1) = 1 Then
                    rbOP21To10.Checked = True
                Else
                    rbOP2Relay.Checked = True
                End If

                If strBinValue.Substring(5, 1) = 1 Then
                    rbOP31To10.Checked = True
                Else
                    rbOP3Relay.Checked = True
                End If

                If strBinValue.Substring(4, 1) = 1 Then
                    rbOP41To10.Checked = True
                Else
                    rbOP4Relay.Checked = True
                End If

                ' Under Merlin every output is checked as Dimmer and both radios are disabled, so
                ' the mode can't be changed. The third tab page takes the place of the second.
                If Data(12) = "00" Then
                    rbOP11To10.Checked = True
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True
                    ' Disabling both radios of each pair locks the mode of all four outputs. A
                    ' later load of mode 03, 08, 0C or 10, or of 05 or 0B without Data(12) "00",
                    ' enables them again. Modes 06, 0A and unknown modes leave them disabled.
                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False
                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False

                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)

                Else

                    ' Without Data(12) "00" every radio is enabled, which also undoes a lock left
                    ' by an earlier load with "00".
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True

                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If

            ' In Digital I/O mode (06) all four digital panels are shown. No thresholds or mode
            ' radios are loaded, so they keep their state from any earlier load.
            Case "06" 'Digital I/O

                ' This case never touches TabControl1, and neither do 08, 0A, 0C, 10 or unknown
                ' modes. The tab pages stay as the last load of mode 03, 05 or 0B arranged them.
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                ' All four digital panels are shown, each in place of the hidden relay panel of
                ' the same output.
                OP1_OutputSettings_Digital.Visible = True
                OP2_OutputSettings_Digital.Visible = True
                OP3_OutputSettings_Digital.Visible = True
                OP4_OutputSettings_Digital.Visible = True

                ' The address and light-level groups stay visible for all four outputs, so the
                ' zone, channel, fade and address values loaded after the Select are shown in this
                ' mode.
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True

            ' Mode 08 is limited to outputs 1 and 2, and only their thresholds are read.
            Case "08"

                ' Only the relay panels of outputs 1 and 2 are shown. Panels 3 and 4 are hidden,
                ' and their thresholds are not read in this case.
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False


                ' In modes 08, 0C and 10 the radios read "1-10 Controller" and "Relay". Each
                ' output's mode is inferred from its thresholds instead of from the Data(83) bits.
                rbOP11To10.Text = "1-10 Controller"
                rbOP21To10.Text = "1-10 Controller"
                rbOP31To10.Text = "1-10 Controller"
                rbOP41To10.Text = "1-10 Controller"

                ' The relabelling also covers the radios of outputs 3 and 4, whose panels are
                ' hidden in this mode.
                rbOP1Relay.Text = "Relay"
                rbOP2Relay.Text = "Relay"
                rbOP3Relay.Text = "Relay"
                rbOP4Relay.Text = "Relay"


                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False

                ' Each output is read and classified in turn: output 1 from Data(72) and Data(76),
                ' then output 2 from Data(73) and Data(77). Data(74), Data(75), Data(78) and
                ' Data(79) are not read, so the threshold fields of outputs 3 and 4 keep their
                ' earlier values.
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay1Off = ConvertHexToPercent(Data(76))

                ' Outputs whose on and off thresholds are both below 2, for example 0 and 1, are
                ' read as 1-10 controllers, and their labels show 1. In that branch the scroll
                ' bars are not assigned, so they keep their previous values.
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1
                Else
                    ' For example, on 40 and off 20 checks Relay, with labels "40" and "20" and
                    ' bars 61 and 81. On 1 and off 5 also lands here, because both values must be
                    ' below 2, giving bars 100 and 96.
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On

                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off

                End If


                ' Output 2 is classified from its own pair, apart from output 1, so the two
                ' outputs can end in different modes.
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))

                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1
                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On

                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off

                End If

                ' The radios of outputs 3 and 4 are enabled even though they are hidden. This case
                ' checks neither of them, so their selection is whatever an earlier load left.
                ' Data(12) is not consulted, so no Dimmer lock applies in this mode.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

            ' Mode 0A is the same digital layout limited to outputs 1 and 2.
            Case "0A"

                ' As in mode 06, no threshold, radio text or checked state is loaded, and
                ' TabControl1 is left as it is.
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                ' Only digital panels 1 and 2 are shown, and outputs 3 and 4 also lose their
                ' address and light-level groups.
                OP1_OutputSettings_Digital.Visible = True
                OP2_OutputSettings_Digital.Visible = True
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False

            ' Mode 0B matches mode 05 but shows only outputs 1 and 2. The thresholds and modes of
            ' outputs 3 and 4 are still loaded into their hidden controls.
            Case "0B"
                ' The layout matches mode 08: relay panels, address groups and light-level groups
                ' for outputs 1 and 2 only.
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                rbOP11To10.Text = "Dimmer"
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

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False

                ' The hidden bars of outputs 3 and 4 are still assigned below. So an out-of-range
                ' level in Data(74), Data(75), Data(78) or Data(79) throws even though those
                ' outputs are not shown.
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))

                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                If intHexRelay1On >= intHexRelay1Off Then
                End If

                If intHexRelay2On >= intHexRelay2Off Then
                End If

                If intHexRelay3On >= intHexRelay3Off Then
                End If

                If intHexRelay4On >= intHexRelay4Off Then
                End If

                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                ' Data(83) is decoded for all four outputs, as in mode 03.
                Dim strBinValue As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)

                While strBinValue.Length < 8
                    strBinValue = "0" + strBinValue
                End While

                If Data(12) = "00" Then strBinValue = "11111111"

                If strBinValue.Substring(7, 1) = 1 Then
                    rbOP11To10.Checked = True
                Else
                    rbOP1Relay.Checked = True
                End If

                If strBinValue.Substring(6, 1) = 1 Then
                    rbOP21To10.Checked = True
                Else
                    rbOP2Relay.Checked = True
                End If

                If strBinValue.Substring(5, 1) = 1 Then
                    rbOP31To10.Checked = True
                Else
                    rbOP3Relay.Checked = True
                End If

                If strBinValue.Substring(4, 1) = 1 Then
                    rbOP41To10.Checked = True
                Else
                    rbOP4Relay.Checked = True
                End If

                ' The handling of Data(12) "00" is the same as in mode 05: all four Dimmer radios
                ' checked, all eight radios disabled and pages _0 and _2 shown. This includes the
                ' two hidden outputs.
                If Data(12) = "00" Then
                    rbOP11To10.Checked = True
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

                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)

                Else
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True

                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If


            ' Mode 0C uses the 1-10 and Relay layout for all four outputs.
            Case "0C"

                ' All four relay panels, address groups and light-level groups are shown, with the
                ' 1-10 Controller and Relay labels used in mode 08.
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True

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

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True


                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True

                ' Each output is classified from its own pair by the below-2 rule of mode 08.
                ' Output 1 uses Data(72) and Data(76), and so on through output 4 with Data(75)
                ' and Data(79).
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay1Off = ConvertHexToPercent(Data(76))

                ' For example, on 1 and off 2 loads as Relay, since 2 is not below 2, giving bars
                ' 100 and 99 and labels "1" and "2".
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1
                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    ' Only the Relay branch assigns the bars, so a level outside a bar's range
                    ' throws only for outputs read as Relay.
                    vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On

                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off

                End If


                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))

                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1
                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On

                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off

                End If



                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay3Off = ConvertHexToPercent(Data(78))

                If intHexRelay3On < 2 And intHexRelay3Off < 2 Then
                    rbOP31To10.Checked = True
                    lblOP3RelayOnLevel.Text = 1
                    lblOP3RelayOffLevel.Text = 1
                Else
                    rbOP3Relay.Checked = True
                    lblOP3RelayOnLevel.Text = intHexRelay3On
                    vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On

                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off

                End If


                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                If intHexRelay4On < 2 And intHexRelay4Off < 2 Then
                    rbOP41To10.Checked = True
                    lblOP4RelayOnLevel.Text = 1
                    lblOP4RelayOffLevel.Text = 1
                Else
                    rbOP4Relay.Checked = True
                    lblOP4RelayOnLevel.Text = intHexRelay4On
                    vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On

                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off

                End If

                ' As in modes 08 and 10, Data(83) and Data(12) play no part here, and all eight
                ' radios are enabled whatever the controller serial type.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

            ' Mode 10 loads thresholds for all four outputs but shows only the panels of outputs 1
            ' and 2.
            Case "10"

                ' Outputs 3 and 4 are still classified and their hidden radios checked, but their
                ' panels, address groups and light-level groups stay hidden.
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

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

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = False
                Output4Address.Visible = False

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False

                ' The per-output rule is the same as in mode 0C, reading Data(72) to Data(79).
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay1Off = ConvertHexToPercent(Data(76))

                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1
                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On

                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off

                End If


                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))

                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1
                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On

                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off

                End If



                ' The hidden output 3 still gets its labels and, in the Relay branch, its bars. So
                ' an out-of-range level here throws even though nothing of output 3 is shown.
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay3Off = ConvertHexToPercent(Data(78))

                If intHexRelay3On < 2 And intHexRelay3Off < 2 Then
                    rbOP31To10.Checked = True
                    lblOP3RelayOnLevel.Text = 1
                    lblOP3RelayOffLevel.Text = 1
                Else
                    rbOP3Relay.Checked = True
                    lblOP3RelayOnLevel.Text = intHexRelay3On
                    vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On

                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off

                End If


                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                If intHexRelay4On < 2 And intHexRelay4Off < 2 Then
                    rbOP41To10.Checked = True
                    lblOP4RelayOnLevel.Text = 1
                    lblOP4RelayOffLevel.Text = 1
                Else
                    rbOP4Relay.Checked = True
                    lblOP4RelayOnLevel.Text = intHexRelay4On
                    vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On

                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off

                End If

                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

            ' Unknown modes hide every per-output panel. The scene, zone, channel, fade and
            ' address values below are still loaded into the hidden controls.
            Case Else
                Dim Channel_Mode_424 As Object = Data(114)

                ' Only visibility is reset here. Radio text, checked and enabled states, threshold
                ' fields and tab pages are all left as the previous load set them.
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False

                Output1Address.Visible = False
                Output2Address.Visible = False
                Output3Address.Visible = False
                Output4Address.Visible = False

                OP1LightLevels.Visible = False
                OP2LightLevels.Visible = False
                OP3LightLevels.Visible = False
                OP4LightLevels.Visible = False

        End Select


        ' Data(11) holds one enable bit per output, with bit 0 for output 1. A clear bit checks
        ' the matching Disable box. For example, "0B" is 1011 in binary, which disables only
        ' output 3. Indexing from the end of the string keeps bit 0 correct even when the binary
        ' text is longer than 4 characters.
        Dim intControllerOutputs As Int16 = Convert.ToInt16(Data(11), 16)

        ' The parse above has no Try, so a malformed Data(11) throws out of LoadData.
        ' Convert.ToString drops leading zeros, so "03" gives "11", and padding restores "0011".
        ' Without the padding, Length - 3 and Length - 4 would be negative for small values and
        ' Substring would throw.
        Dim strOutputsBinValue As String = Convert.ToString(intControllerOutputs, 2)

        While strOutputsBinValue.Length < 4
            strOutputsBinValue = "0" + strOutputsBinValue
        End While


        ' A clear bit 0 checks Disable for output 1, and a set bit unchecks it, so every load
        ' overwrites the box.
        If strOutputsBinValue.Substring(strOutputsBinValue.Length - 1, 1) = "0" Then
            chk_DisableOuput_1.Checked = True
        Else
            chk_DisableOuput_1.Checked = False
        End If

        ' Length - 2 is bit 1, for output 2. For example, "06" is padded to "0110", which disables
        ' outputs 1 and 4 while outputs 2 and 3 stay enabled.
        If strOutputsBinValue.Substring(strOutputsBinValue.Length - 2, 1) = "0" Then
            chk_DisableOuput_2.Checked = True
        Else
            chk_DisableOuput_2.Checked = False
        End If


        ' Bits above bit 3 are ignored. For example, "1F" gives "11111", only its last four
        ' characters are read, and all four outputs stay enabled.
        If strOutputsBinValue.Substring(strOutputsBinValue.Length - 3, 1) = "0" Then
            chk_DisableOuput_3.Checked = True
        Else
            chk_DisableOuput_3.Checked = False
        End If

        If strOutputsBinValue.Substring(strOutputsBinValue.Length - 4, 1) = "0" Then
            chk_DisableOuput_4.Checked = True
        Else
            chk_DisableOuput_4.Checked = False
        End If


        '00 - Merlin
        '01 - QS200
        '02 - DMX 512

        Dim intControllerSerialType As String = Data(12)

        ' Only "01" and "02" select other protocols, and every unrecognised value falls back to
        ' QS200. The Merlin value "00" also drives the forced Dimmer modes and the tab layout
        ' above.
        Select Case intControllerSerialType
            Case "00"
                rbMerlin.Checked = True
            Case "01"
                rbQS200.Checked = True
            Case "02"
                rbDMX.Checked = True
            ' The match is on the exact text, so "1" or "2" without a leading zero also lands here
            ' and checks rbQS200.
            Case Else
                rbQS200.Checked = True
        End Select

        '00 - DSI
        '01 - DALI

        If Data(13) = "00" Then
            ' Data(13) "00" selects DSI, and any other value selects DALI.
            rbOP1_DSI.Checked = True
        Else
            ' Only output 1's DSI and DALI radios are set from Data(13), and no other output's
            ' pair is loaded here.
            rbOP1_DALI.Checked = True
        End If

        ' Data(16) to Data(47) hold 32 scene levels, eight per output in scene order: 16 to 23 for
        ' output 1, 24 to 31 for output 2, 32 to 39 for output 3 and 40 to 47 for output 4. The
        ' raw hex also stays in the strChan fields after the load.
        strChan1Scene1Level = Data(16)
        strChan1Scene2Level = Data(17)
        strChan1Scene3Level = Data(18)
        strChan1Scene4Level = Data(19)
        strChan1Scene5Level = Data(20)
        strChan1Scene6Level = Data(21)
        strChan1Scene7Level = Data(22)
        strChan1Scene8Level = Data(23)

        Try
            ' A stored level of 0..255 is scaled to 0..100 by multiplying by 100/255. Assigning
            ' the Double to the integer Value rounds it. For example, 80 hex is 128, which gives
            ' 50.196 and then 50, and FF gives 100. If the parse fails or the control rejects the
            ' value, the bar falls back to 0.
            hsbOP1Scene1.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene1Level, 16)
        Catch ex As Exception
            hsbOP1Scene1.Value = 0
        End Try

        Try
            ' Each scene bar has its own Try, so one bad level resets only that bar to 0 while the
            ' others still load.
            hsbOP1Scene2.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene2Level, 16)
        Catch ex As Exception
            hsbOP1Scene2.Value = 0
        End Try

        Try
            ' Rounding can merge neighbouring levels. 7F is 127, which gives 49.804 and then 50,
            ' the same as 80. Level 01 gives 0.392 and then 0, the same as 00.
            hsbOP1Scene3.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene3Level, 16)
        Catch ex As Exception
            hsbOP1Scene3.Value = 0
        End Try

        Try
            ' A level above FF, such as "1FF" (511), scales to about 200.4. If that exceeds the
            ' bar's Maximum, the setter throws and the catch sets 0.
            hsbOP1Scene4.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene4Level, 16)
        Catch ex As Exception
            hsbOP1Scene4.Value = 0
        End Try

        Try
            hsbOP1Scene5.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene5Level, 16)
        Catch ex As Exception
            hsbOP1Scene5.Value = 0
        End Try

        Try
            hsbOP1Scene6.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene6Level, 16)
        Catch ex As Exception
            hsbOP1Scene6.Value = 0
        End Try

        Try
            hsbOP1Scene7.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene7Level, 16)
        Catch ex As Exception
            hsbOP1Scene7.Value = 0
        End Try

        Try
            hsbOP1Scene8.Value = 0.39215686274509803 * Convert.ToInt16(strChan1Scene8Level, 16)
        Catch ex As Exception
            hsbOP1Scene8.Value = 0
        End Try

        strChan2Scene1Level = Data(24)
        strChan2Scene2Level = Data(25)
        strChan2Scene3Level = Data(26)
        strChan2Scene4Level = Data(27)
        strChan2Scene5Level = Data(28)
        strChan2Scene6Level = Data(29)
        strChan2Scene7Level = Data(30)
        strChan2Scene8Level = Data(31)

        Try
            hsbOP2Scene1.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene1Level, 16)
        Catch ex As Exception
            hsbOP2Scene1.Value = 0
        End Try

        Try
            hsbOP2Scene2.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene2Level, 16)
        Catch ex As Exception
            hsbOP2Scene2.Value = 0
        End Try

        Try
            hsbOP2Scene3.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene3Level, 16)
        Catch ex As Exception
            hsbOP2Scene3.Value = 0
        End Try

        Try
            hsbOP2Scene4.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene4Level, 16)
        Catch ex As Exception
            hsbOP2Scene4.Value = 0
        End Try

        Try
            hsbOP2Scene5.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene5Level, 16)
        Catch ex As Exception
            hsbOP2Scene5.Value = 0
        End Try

        Try
            hsbOP2Scene6.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene6Level, 16)
        Catch ex As Exception
            hsbOP2Scene6.Value = 0
        End Try

        Try
            hsbOP2Scene7.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene7Level, 16)
        Catch ex As Exception
            hsbOP2Scene7.Value = 0
        End Try

        Try
            hsbOP2Scene8.Value = 0.39215686274509803 * Convert.ToInt16(strChan2Scene8Level, 16)
        Catch ex As Exception
            hsbOP2Scene8.Value = 0
        End Try

        ' The order of these assignments doesn't matter, because all eight levels are set before
        ' the first one is read.
        strChan3Scene2Level = Data(33)
        strChan3Scene3Level = Data(34)

        strChan3Scene1Level = Data(32)
        strChan3Scene4Level = Data(35)
        strChan3Scene5Level = Data(36)
        strChan3Scene6Level = Data(37)
        strChan3Scene7Level = Data(38)
        strChan3Scene8Level = Data(39)

        Try
            hsbOP3Scene1.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene1Level, 16)
        Catch ex As Exception
            hsbOP3Scene1.Value = 0
        End Try

        Try
            hsbOP3Scene2.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene2Level, 16)
        Catch ex As Exception
            hsbOP3Scene2.Value = 0
        End Try

        Try
            hsbOP3Scene3.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene3Level, 16)
        Catch ex As Exception
            hsbOP3Scene3.Value = 0
        End Try

        Try
            hsbOP3Scene4.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene4Level, 16)
        Catch ex As Exception
            hsbOP3Scene4.Value = 0
        End Try

        Try
            hsbOP3Scene5.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene5Level, 16)
        Catch ex As Exception
            hsbOP3Scene5.Value = 0
        End Try

        Try
            hsbOP3Scene6.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene6Level, 16)
        Catch ex As Exception
            hsbOP3Scene6.Value = 0
        End Try

        Try
            hsbOP3Scene7.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene7Level, 16)
        Catch ex As Exception
            hsbOP3Scene7.Value = 0
        End Try

        Try
            hsbOP3Scene8.Value = 0.39215686274509803 * Convert.ToInt16(strChan3Scene8Level, 16)
        Catch ex As Exception
            hsbOP3Scene8.Value = 0
        End Try

        strChan4Scene1Level = Data(40)
        strChan4Scene2Level = Data(41)
        strChan4Scene3Level = Data(42)
        strChan4Scene4Level = Data(43)
        strChan4Scene5Level = Data(44)
        strChan4Scene6Level = Data(45)
        strChan4Scene7Level = Data(46)
        strChan4Scene8Level = Data(47)


        Try
            hsbOP4Scene1.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene1Level, 16)
        Catch ex As Exception
            hsbOP4Scene1.Value = 0
        End Try

        Try
            hsbOP4Scene2.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene2Level, 16)
        Catch ex As Exception
            hsbOP4Scene2.Value = 0
        End Try

        Try
            hsbOP4Scene3.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene3Level, 16)
        Catch ex As Exception
            hsbOP4Scene3.Value = 0
        End Try

        Try
            hsbOP4Scene4.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene4Level, 16)
        Catch ex As Exception
            hsbOP4Scene4.Value = 0
        End Try

        Try
            hsbOP4Scene5.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene5Level, 16)
        Catch ex As Exception
            hsbOP4Scene5.Value = 0
        End Try

        Try
            hsbOP4Scene6.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene6Level, 16)
        Catch ex As Exception
            hsbOP4Scene6.Value = 0
        End Try

        Try
            hsbOP4Scene7.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene7Level, 16)
        Catch ex As Exception
            hsbOP4Scene7.Value = 0
        End Try

        Try
            hsbOP4Scene8.Value = 0.39215686274509803 * Convert.ToInt16(strChan4Scene8Level, 16)
        Catch ex As Exception
            hsbOP4Scene8.Value = 0
        End Try

        ' This runs after all 32 scene bars have been assigned.
        Call Update_Light_Level_Labels()

        ' Data(52) to Data(55) hold the zones of outputs 1 to 4, one hex field each, so "0A" loads
        ' zone 10. Each field has its own Try, so one bad zone does not stop the next.
        Try
            ' If the parse fails or the value is outside the control's range, the zone falls back
            ' to 1. The channel, fade and address fields below use the same fallback.
            Output1Zone.Value = Convert.ToInt16(Data(52), 16)
        Catch ex As Exception
            Output1Zone.Value = 1
        End Try

        Try
            Output2Zone.Value = Convert.ToInt16(Data(53), 16)
        Catch ex As Exception
            Output2Zone.Value = 1
        End Try

        Try
            Output3Zone.Value = Convert.ToInt16(Data(54), 16)
        Catch ex As Exception
            Output3Zone.Value = 1
        End Try

        Try
            Output4Zone.Value = Convert.ToInt16(Data(55), 16)
        Catch ex As Exception
            Output4Zone.Value = 1
        End Try


        ' Data(56) to Data(59) hold the channels. The Master check sits inside the Try, so if the
        ' control rejects the channel, the catch runs before the check: the channel becomes 1 and
        ' Master is unchecked. For example, "01" loads channel 1 and checks Master, and "02" loads
        ' 2 and clears it.
        Try
            Output1Channel.Value = Convert.ToInt16(Data(56), 16)
            ' Channel 1 marks the output as master, and any other channel clears the Master box.
            If Output1Channel.Value = 1 Then
                Output1Master.Checked = True
            Else
                Output1Master.Checked = False
            End If
        Catch ex As Exception
            Output1Channel.Value = 1
            Output1Master.Checked = False
        End Try

        Try
            Output2Channel.Value = Convert.ToInt16(Data(57), 16)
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

        ' Data(60) to Data(63) hold the fade values of outputs 1 to 4, read as single hex fields
        ' like the zones.
        Try
            Output1Fade.Value = Convert.ToInt16(Data(60), 16)
        Catch ex As Exception
            Output1Fade.Value = 1
        End Try

        Try
            Output2Fade.Value = Convert.ToInt16(Data(61), 16)
        Catch ex As Exception
            Output2Fade.Value = 1
        End Try

        Try
            Output3Fade.Value = Convert.ToInt16(Data(62), 16)
        Catch ex As Exception
            Output3Fade.Value = 1
        End Try

        Try
            Output4Fade.Value = Convert.ToInt16(Data(63), 16)
        Catch ex As Exception
            Output4Fade.Value = 1
        End Try

        ' Each bus address spans two fields, with the high byte first. For example, "01" + "2C"
        ' gives "012C", which is 300. Text from 8000 to FFFF parses as a negative Int16. If the
        ' control rejects the value or the parse fails, the address falls back to 1.
        Dim strCombined As String = Data(64) + Data(65)

        Try
            ' Each field must keep two characters for the high and low bytes to line up. "01" +
            ' "05" gives 261, but "01" + "5" gives "015", which is 21. More than four hex digits
            ' overflow Int16, so the catch sets the address to 1.
            Output1QS200Address.Value = Convert.ToInt16(strCombined, 16)
        Catch ex As Exception
            Output1QS200Address.Value = 1
        End Try


        ' Outputs 2 to 4 use the pairs Data(66) + Data(67), Data(68) + Data(69) and Data(70) +
        ' Data(71).
        strCombined = Data(66) + Data(67)

        Try
            Output2QS200Address.Value = Convert.ToInt16(strCombined, 16)
        Catch ex As Exception
            Output2QS200Address.Value = 1
        End Try

        strCombined = Data(68) + Data(69)

        Try
            Output3QS200Address.Value = Convert.ToInt16(strCombined, 16)
        Catch ex As Exception
            Output3QS200Address.Value = 1
        End Try

        strCombined = Data(70) + Data(71)

        Try
            Output4QS200Address.Value = Convert.ToInt16(strCombined, 16)
        Catch ex As Exception
            Output4QS200Address.Value = 1
        End Try

        ' All three are hidden first so that each case below only needs to reveal the protocols it
        ' offers.
        rbMerlin.Visible = False
        rbQS200.Visible = False
        rbDMX.Visible = False


        ' Data(82) is a bit mask of the protocols the device offers: 1 is Merlin, 2 is QS200 and 4
        ' is DMX, so 3, 5 and 6 are pairs. This runs after the serial type was checked from
        ' Data(12), so it can move a selection away from a protocol that is now hidden. A
        ' malformed Data(82) throws out of LoadData, because this parse has no Try.
        Select Case Convert.ToInt16(Data(82), 16)

            ' A single-protocol mask shows one radio and checks it, whatever Data(12) chose, so
            ' the only visible radio is also the checked one.
            Case 1
                rbMerlin.Visible = True
                If rbMerlin.Checked = False Then rbMerlin.Checked = True
            ' For example, Data(12) "00" with Data(82) "02" ends with only rbQS200 visible and
            ' checked. The "00" value has still forced Dimmer and set the tab layout in modes 03,
            ' 05 and 0B.
            Case 2
                rbQS200.Visible = True
                If rbQS200.Checked = False Then rbQS200.Checked = True
            Case 3
                ' With Data(12) "00" or "01", the radio checked earlier is one of the two shown
                ' here, so it is kept.
                rbMerlin.Visible = True
                rbQS200.Visible = True
                ' Merlin and QS200 are offered here, so a stored DMX selection is moved to QS200.
                If rbDMX.Checked = True Then rbQS200.Checked = True
            Case 4
                rbDMX.Visible = True
                If rbDMX.Checked = False Then rbDMX.Checked = True
            Case 5
                rbMerlin.Visible = True
                rbDMX.Visible = True
                ' Merlin and DMX are offered here, so a stored QS200 selection is moved to DMX.
                If rbQS200.Checked = True Then rbDMX.Checked = True
            Case 6
                rbQS200.Visible = True
                rbDMX.Visible = True
                ' QS200 and DMX are offered here, so a stored Merlin selection is moved to QS200.
                If rbMerlin.Checked = True Then rbQS200.Checked = True
            ' 0, 7 and any larger value show all three protocols and keep the selection from
            ' Data(12).
            Case Else
                rbMerlin.Visible = True
                rbQS200.Visible = True
                rbDMX.Visible = True
        End Select

        ' This is the only return, so the result is True whenever it is reached. Failures either
        ' throw out of LoadData earlier or are absorbed by the Try blocks and their fallback
        ' values.
        Return True
    End Function


End Class
