Partial Public Class ControlPannel_01_01
    Inherits UserControl

    ''' <summary>
    ''' Fills the panel from one configuration record. Data holds one two-digit hex string per
    ''' entry, indexed by its position in the record. The entries read are 12, 13, 16 to 47, 52 to
    ''' 79, 82, 83 and 114, so Data must have at least 115 entries; otherwise reading Data(114)
    ''' throws IndexOutOfRangeException before anything changes. Data(114) is the product type. It
    ''' decides which output panels show and how each output's mode is read. Any control the
    ''' matching case does not touch keeps the value the previous call left. Scene, zone, channel,
    ''' fade and address values fall back to defaults on bad input. The level scroll bars and the
    ''' hex parses of Data(82) and Data(83) have no Try, so bad values there throw out of this
    ''' method.
    ''' </summary>
    Public Function LoadData(ByVal Data As String()) As Boolean
        ' This is reused for the four address pairs below, and each pair overwrites it before use.
        Dim strData As String

        'This function will update all values on the screen

        ' ####################################################################################
        ' ### Load Output Functionality By Product ###

        Select Case Data(114)

            ' Two-output relay / 1-10 product. Every visibility flag and caption is written in
            ' every case because the same controls are reused from one load to the next, and
            ' another product may have changed them.
            Case "00"
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False

                ' Other products relabel these same radio buttons "Dimmer" and "Switch Mode", so
                ' the captions are written back on each load.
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

                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                ' Off levels sit four entries after their on levels: Data(76..79) pair with
                ' Data(72..75), output 1 first. For this product the mode is taken from the
                ' levels. An output counts as 1-10 control only when both converted levels are
                ' below 2, so 0 and 1 mean 1-10 control, while 1 and 5 mean relay.
                intHexRelay1Off = ConvertHexToPercent(Data(76))

                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    'set to 1-10 control
                    rbOP11To10.Checked = True

                    '0-10VDC
                    lblOP1RelayOnLevel.Text = 1
                    ' In 1-10 mode only the labels are set to 1. The level scroll bars are not
                    ' written, so they keep whatever they held before this call.
                    lblOP1RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP1Relay.Checked = True

                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    ' The bar is inverted, Value = 101 - level: level 100 gives 1, level 1 gives
                    ' 100 and level 0 gives 101. A vertical scroll bar has its minimum at the top,
                    ' so higher levels sit higher on the bar. If the result falls outside the
                    ' bar's Minimum to Maximum range, setting Value throws
                    ' ArgumentOutOfRangeException, and nothing in this method catches it.
                    vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On

                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                End If


                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))


                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    'set to 1-10 control
                    rbOP21To10.Checked = True

                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP2Relay.Checked = True

                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On

                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off

                End If

                'set all buttons enabled

                ' OP 1
                rbOP11To10.Enabled = True
                ' All eight option buttons are enabled, including those of the hidden outputs 3
                ' and 4. This undoes any disabling left by an earlier load that went through a
                ' Merlin branch.
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True


                '------------------------------------------------------------------

            Case "01"
                ' Four-output dimmer product. Unlike "00", the mode comes from the bits of
                ' Data(83), not from the levels. Every on and off level is loaded into its bar
                ' whatever the mode.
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


                '------------------------------------------------------------------
                'load in values
                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))


                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))


                'first check to the to the level being loaded match
                'if the on level is greater than OR EQUAL TO the off level
                'then there is an error for this relay select function
                'sweep values, if anything is off (1-10 Control) for now. (off value)
                If intHexRelay1On >= intHexRelay1Off Then
                End If
                If intHexRelay2On >= intHexRelay2Off Then
                End If
                If intHexRelay3On >= intHexRelay3Off Then
                End If
                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' OP 1
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                ' OP 2
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                ' OP 3
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                ' OP 4
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                ' OP 1
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                ' OP 2
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                ' OP3
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                ' OP4
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                'load up the boolean data into an 8bit string to be parsed on OutputSelect* 4-7 

                'load VW header information

                'this code is designed to load the OutputSelect* 4-7 bits for 1-10 control option
                Dim strDataIn1Byte As String = Convert.ToString(System.Convert.ToInt16(Data(83), 16), 2)

                'check for leading zeroes
                While (strDataIn1Byte.Length < 8)
                    ' Convert.ToString(n, 2) drops leading zeros, so "05" becomes "101". Padding
                    ' it to "00000101" makes Substring(7, 1) the lowest bit (output 1) and
                    ' Substring(4, 1) bit 3 (output 4). The mapping holds only for values up to
                    ' FF; a longer bit string would shift every index. The parse of Data(83) above
                    ' has no Try, so a non-hex value throws out of LoadData before the scene
                    ' levels are loaded.
                    strDataIn1Byte = "0" & strDataIn1Byte
                End While
                'this is the areadership check then we put all 1's as the command string to broadcast to all.
                If Data(12) = "00" Then
                    ' Data(12) is the network type that is read again after this Select, and "00"
                    ' is the value that checks rbMerlin there. Forcing all ones marks every output
                    ' as 1-10/Dimmer whatever Data(83) holds.
                    strDataIn1Byte = "11111111"
                End If

                'compare this output select byte to the values stored above

                'OP1
                If strDataIn1Byte.Substring(7, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP11To10.Checked = True

                Else
                    ' looks relay is selected for now
                    rbOP1Relay.Checked = True
                End If

                'OP2
                If strDataIn1Byte.Substring(6, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP21To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP2Relay.Checked = True
                End If
                'OP3
                If strDataIn1Byte.Substring(5, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP31To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP3Relay.Checked = True
                End If
                'OP4
                If strDataIn1Byte.Substring(4, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP41To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP4Relay.Checked = True
                End If


                '------------------------------------------------------------------
                'disable all functions and simply load a group of tabs by themselves
                'define enter conditions when we are in a areasdership vw.
                If Data(12) = "00" Then
                    ' OP 1
                    rbOP11To10.Checked = True
                    ' In Merlin mode every output is forced to 1-10/Dimmer, and both option
                    ' buttons are disabled so the mode cannot be changed here.
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True
                    ' OP 1
                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False

                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    ' The pages are removed and added back from the stored pages in MisaNor, so
                    ' the order of the Add calls sets the tab order. Merlin gets pages 0 and 2.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)
                Else
                    ' OP 1
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True

                    'relink/add tabs back on
                    TabControl1.TabPages.Clear()
                    ' Every other network type gets pages 0 and 1, and the option buttons are
                    ' re-enabled above.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                End If

                '------------------------------------------------------------------


            Case "02"
                ' Two-output digital product. Only visibility changes here; levels, option buttons
                ' and tab pages keep what the previous load left.
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False


                ' The DSI/DALI choice on these panels is set from Data(13) after this Select.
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


            ' Loads the same way as "01". The differences are that the option buttons stay enabled
            ' in Merlin mode and that the Merlin tab set keeps all three pages.
            Case "03"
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


                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))


                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))


                'first check to the to the level being loaded match
                'if the on level is greater than OR EQUAL TO the off level
                'then there is an error for this relay select function
                'sweep values, if anything is off (1-10 Control) for now. (off value)
                If intHexRelay1On >= intHexRelay1Off Then
                End If
                If intHexRelay2On >= intHexRelay2Off Then
                End If
                If intHexRelay3On >= intHexRelay3Off Then
                End If
                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' OP 1
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                ' OP 2
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                ' OP 3
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                ' OP 4
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                ' OP 1
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                ' OP 2
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                ' OP3
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                ' OP4
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                'load up the boolean data into an 8bit string to be parsed on OutputSelect* 4-7 

                'load VW header information

                'this code is designed to load the OutputSelect* 4-7 bits for 1-10 control option
                Dim strDataIn1Byte As String = Convert.ToString(System.Convert.ToInt16(Data(83), 16), 2)

                'check for leading zeroes
                While (strDataIn1Byte.Length < 8)
                    strDataIn1Byte = "0" & strDataIn1Byte
                End While
                'this is the areadership check then we put all 1's as the command string to broadcast to all.
                If Data(12) = "00" Then
                    strDataIn1Byte = "11111111"
                End If

                'compare this output select byte to the values stored above

                'OP1
                If strDataIn1Byte.Substring(7, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP11To10.Checked = True

                Else
                    ' looks relay is selected for now
                    rbOP1Relay.Checked = True
                End If

                'OP2
                If strDataIn1Byte.Substring(6, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP21To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP2Relay.Checked = True
                End If
                'OP3
                If strDataIn1Byte.Substring(5, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP31To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP3Relay.Checked = True
                End If
                'OP4
                If strDataIn1Byte.Substring(4, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP41To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP4Relay.Checked = True
                End If

                'set all buttons enabled

                ' OP 1
                rbOP11To10.Enabled = True
                ' These run after the mode bits are applied, and the Merlin branch below does not
                ' undo them, so all buttons stay enabled for this product.
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

                '------------------------------------------------------------------
                'disable all functions and simply load a group of tabs by themselves
                'define enter conditions when we are in a areasdership vw.
                If Data(12) = "00" Then

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    ' For this product Merlin adds page 2 next to pages 0 and 1 instead of
                    ' replacing page 1.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)
                Else
                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    ' Other network types get pages 0 and 1 only.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                End If
                '------------------------------------------------------------------


            Case "04"
                ' Four outputs with neither relay nor digital settings panels. No levels or mode
                ' bits are read here; only the Merlin lock and the tab set apply.
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False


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


                ' Merlin forces every output to 1-10/Dimmer and shows pages 0 and 2; otherwise the
                ' buttons are enabled and pages 0 and 1 are shown.
                If Data(12) = "00" Then

                    ' OP 1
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

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)
                Else
                    'set all buttons enabled

                    ' OP 1
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)

                End If


            ' Loads the same way as "01": levels from Data(72..79), mode from the Data(83) bits,
            ' and the Merlin lock with pages 0 and 2.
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


                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))


                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))


                'first check to the to the level being loaded match
                'if the on level is greater than OR EQUAL TO the off level
                'then there is an error for this relay select function
                'sweep values, if anything is off (1-10 Control) for now. (off value)
                If intHexRelay1On >= intHexRelay1Off Then
                End If
                If intHexRelay2On >= intHexRelay2Off Then
                End If
                If intHexRelay3On >= intHexRelay3Off Then
                End If
                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' OP 1
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                ' OP 2
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                ' OP 3
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                ' OP 4
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                ' OP 1
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                ' OP 2
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                ' OP3
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                ' OP4
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                'load up the boolean data into an 8bit string to be parsed on OutputSelect* 4-7 

                'load VW header information

                'this code is designed to load the OutputSelect* 4-7 bits for 1-10 control option
                Dim strDataIn1Byte As String = Convert.ToString(System.Convert.ToInt16(Data(83), 16), 2)

                'check for leading zeroes
                While (strDataIn1Byte.Length < 8)
                    strDataIn1Byte = "0" & strDataIn1Byte
                End While
                'this is the areadership check then we put all 1's as the command string to broadcast to all.
                If Data(12) = "00" Then
                    strDataIn1Byte = "11111111"
                End If

                'compare this output select byte to the values stored above

                'OP1
                If strDataIn1Byte.Substring(7, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP11To10.Checked = True

                Else
                    ' looks relay is selected for now
                    rbOP1Relay.Checked = True
                End If

                'OP2
                If strDataIn1Byte.Substring(6, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP21To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP2Relay.Checked = True
                End If
                'OP3
                If strDataIn1Byte.Substring(5, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP31To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP3Relay.Checked = True
                End If
                'OP4
                If strDataIn1Byte.Substring(4, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP41To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP4Relay.Checked = True
                End If

                '------------------------------------------------------------------
                'disable all functions and simply load a group of tabs by themselves
                'define enter conditions when we are in a areasdership vw.
                If Data(12) = "00" Then
                    ' OP 1
                    rbOP11To10.Checked = True
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True

                    ' OP 1
                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False

                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)
                Else
                    'set all buttons enabled

                    ' OP 1
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True
                    'relink/add tabs back on
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                End If
                '------------------------------------------------------------------


            Case "06"
                ' Four-output digital product. As in "02", only visibility changes.
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False


                OP1_OutputSettings_Digital.Visible = True
                OP2_OutputSettings_Digital.Visible = True
                OP3_OutputSettings_Digital.Visible = True
                OP4_OutputSettings_Digital.Visible = True

                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True

                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True


            ' Same as "00": two relay outputs, with each mode taken from its levels.
            Case "08"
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

                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay1Off = ConvertHexToPercent(Data(76))

                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    'set to 1-10 control
                    rbOP11To10.Checked = True

                    '0-10VDC
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP1Relay.Checked = True

                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On

                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                End If


                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))


                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    'set to 1-10 control
                    rbOP21To10.Checked = True

                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP2Relay.Checked = True

                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On

                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off

                End If

                'set all buttons enabled

                ' OP 1
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True


                '------------------------------------------------------------------

            Case "09"
                ' Only two outputs are shown, but all four level pairs and all four mode bits are
                ' loaded. The hidden output 3 and 4 controls are therefore set too, and their bars
                ' can throw on an out-of-range level like the visible ones.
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

                '------------------------------------------------------------------
                'load in values
                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))


                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))


                'first check to the to the level being loaded match
                'if the on level is greater than OR EQUAL TO the off level
                'then there is an error for this relay select function
                'sweep values, if anything is off (1-10 Control) for now. (off value)
                If intHexRelay1On >= intHexRelay1Off Then
                End If
                If intHexRelay2On >= intHexRelay2Off Then
                End If
                If intHexRelay3On >= intHexRelay3Off Then
                End If
                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' OP 1
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                ' OP 2
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                ' OP 3
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                ' OP 4
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                ' OP 1
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                ' OP 2
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                ' OP3
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                ' OP4
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                'load up the boolean data into an 8bit string to be parsed on OutputSelect* 4-7 

                'load VW header information

                'this code is designed to load the OutputSelect* 4-7 bits for 1-10 control option
                Dim strDataIn1Byte As String = Convert.ToString(System.Convert.ToInt16(Data(83), 16), 2)

                'check for leading zeroes
                While (strDataIn1Byte.Length < 8)
                    strDataIn1Byte = "0" & strDataIn1Byte
                End While
                'this is the areadership check then we put all 1's as the command string to broadcast to all.
                If Data(12) = "00" Then
                    strDataIn1Byte = "11111111"
                End If

                'compare this output select byte to the values stored above

                'OP1
                If strDataIn1Byte.Substring(7, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP11To10.Checked = True

                Else
                    ' looks relay is selected for now
                    rbOP1Relay.Checked = True
                End If

                'OP2
                If strDataIn1Byte.Substring(6, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP21To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP2Relay.Checked = True
                End If
                'OP3
                If strDataIn1Byte.Substring(5, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP31To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP3Relay.Checked = True
                End If
                'OP4
                If strDataIn1Byte.Substring(4, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP41To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP4Relay.Checked = True
                End If


                '------------------------------------------------------------------
                'disable all functions and simply load a group of tabs by themselves
                'define enter conditions when we are in a areasdership vw.
                If Data(12) = "00" Then
                    ' OP 1
                    rbOP11To10.Checked = True
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True
                    ' OP 1
                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False

                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)
                Else
                    ' OP 1
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True

                    'relink/add tabs back on
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                End If

                '------------------------------------------------------------------


            Case "0B"
                ' Loads the same way as "09".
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
                '------------------------------------------------------------------
                'load in values
                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))


                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))


                'first check to the to the level being loaded match
                'if the on level is greater than OR EQUAL TO the off level
                'then there is an error for this relay select function
                'sweep values, if anything is off (1-10 Control) for now. (off value)
                If intHexRelay1On >= intHexRelay1Off Then
                End If
                If intHexRelay2On >= intHexRelay2Off Then
                End If
                If intHexRelay3On >= intHexRelay3Off Then
                End If
                If intHexRelay4On >= intHexRelay4Off Then
                End If

                ' OP 1
                vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On
                lblOP1RelayOnLevel.Text = intHexRelay1On
                ' OP 2
                vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On
                lblOP2RelayOnLevel.Text = intHexRelay2On
                ' OP 3
                vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On
                lblOP3RelayOnLevel.Text = intHexRelay3On
                ' OP 4
                vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On
                lblOP4RelayOnLevel.Text = intHexRelay4On

                ' OP 1
                vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                ' OP 2
                vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                ' OP3
                vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                ' OP4
                vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off
                lblOP4RelayOffLevel.Text = intHexRelay4Off


                'load up the boolean data into an 8bit string to be parsed on OutputSelect* 4-7 

                'load VW header information

                'this code is designed to load the OutputSelect* 4-7 bits for 1-10 control option
                Dim strDataIn1Byte As String = Convert.ToString(System.Convert.ToInt16(Data(83), 16), 2)

                'check for leading zeroes
                While (strDataIn1Byte.Length < 8)
                    strDataIn1Byte = "0" & strDataIn1Byte
                End While
                'this is the areadership check then we put all 1's as the command string to broadcast to all.
                If Data(12) = "00" Then
                    strDataIn1Byte = "11111111"
                End If

                'compare this output select byte to the values stored above

                'OP1
                If strDataIn1Byte.Substring(7, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP11To10.Checked = True

                Else
                    ' looks relay is selected for now
                    rbOP1Relay.Checked = True
                End If

                'OP2
                If strDataIn1Byte.Substring(6, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP21To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP2Relay.Checked = True
                End If
                'OP3
                If strDataIn1Byte.Substring(5, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP31To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP3Relay.Checked = True
                End If
                'OP4
                If strDataIn1Byte.Substring(4, 1) = 1 Then
                    'set the 1-10 control button
                    rbOP41To10.Checked = True
                Else
                    ' looks relay is selected for now
                    rbOP4Relay.Checked = True
                End If

                '------------------------------------------------------------------
                'disable all functions and simply load a group of tabs by themselves
                'define enter conditions when we are in a areasdership vw.
                If Data(12) = "00" Then
                    ' OP 1
                    rbOP11To10.Checked = True
                    rbOP21To10.Checked = True
                    rbOP31To10.Checked = True
                    rbOP41To10.Checked = True
                    ' OP 1
                    rbOP11To10.Enabled = False
                    rbOP21To10.Enabled = False
                    rbOP31To10.Enabled = False
                    rbOP41To10.Enabled = False

                    rbOP1Relay.Enabled = False
                    rbOP2Relay.Enabled = False
                    rbOP3Relay.Enabled = False
                    rbOP4Relay.Enabled = False

                    'unlink/remove tabs here
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)
                Else
                    ' OP 1
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True

                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True

                    'relink/add tabs back on
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                End If

                '------------------------------------------------------------------


            Case "0C"
                ' Four relay outputs. Each output's mode is taken from its own levels, as in "00",
                ' and the tab pages are not changed.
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

                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay1On = ConvertHexToPercent(Data(72))
                intHexRelay1Off = ConvertHexToPercent(Data(76))

                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    'set to 1-10 control
                    rbOP11To10.Checked = True

                    '0-10VDC
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP1Relay.Checked = True

                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - intHexRelay1On

                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - intHexRelay1Off
                End If


                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))


                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    'set to 1-10 control
                    rbOP21To10.Checked = True

                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP2Relay.Checked = True

                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - intHexRelay2On

                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - intHexRelay2Off

                End If

                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay3Off = ConvertHexToPercent(Data(78))

                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay3On < 2 And intHexRelay3Off < 2 Then
                    'set to 1-10 control
                    rbOP31To10.Checked = True

                    lblOP3RelayOnLevel.Text = 1
                    lblOP3RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP3Relay.Checked = True

                    lblOP3RelayOnLevel.Text = intHexRelay3On
                    vsbOP3RelayOnLevel.Value = 101 - intHexRelay3On

                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = 101 - intHexRelay3Off

                End If

                '------------------------------------------------------------------
                'convert these hex values to decimal numbers 0-100
                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                'determine if this relay is set to '1-10' control or true relay function
                If intHexRelay4On < 2 And intHexRelay4Off < 2 Then
                    'set to 1-10 control
                    rbOP41To10.Checked = True

                    lblOP4RelayOnLevel.Text = 1
                    lblOP4RelayOffLevel.Text = 1


                Else
                    'set this to true relay function set the relay option button
                    rbOP4Relay.Checked = True

                    lblOP4RelayOnLevel.Text = intHexRelay4On
                    vsbOP4RelayOnLevel.Value = 101 - intHexRelay4On

                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = 101 - intHexRelay4Off

                End If

                'set all buttons enabled

                ' OP 1
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True

                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True


                '------------------------------------------------------------------

            Case Else
                'if we get here then all local menus must be off 
                Select Case Data(114)

                    ' Any product code not listed hides every output panel. Captions, option
                    ' buttons, levels and tab pages stay as the previous load set them.
                    Case Else
                        'all LOCAL Menu Screens should be turned off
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
        End Select


        ' Any value other than "00", "01" or "02" selects QS200, the same as "01". The Data(82)
        ' check at the end can still change this choice.
        Select Case Data(12)
            Case "00"
                ' This is the same "00" test that, in the product cases above, forces every output
                ' to 1-10/Dimmer and swaps the tab pages.
                rbMerlin.Checked = True
            Case "01"
                rbQS200.Checked = True
            Case "02"
                rbDMX.Checked = True
            Case Else
                rbQS200.Checked = True
        End Select


        'Set Digital Output settings
        'only used in digital output local sundried
        If Data(13) = "00" Then
            ' Data(13) only chooses between the two digital protocols: "00" gives DSI and every
            ' other value gives DALI. It is set for every product, whether or not the digital
            ' panels are shown.
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If


        ' Output Planner Load the version settings
        ' -----------------------------------------

        ' Output One --------------------------------
        '   Scene One Level
        strChan1Scene1Level = Data(16)
        ' Scene levels take eight consecutive entries per output, scene 1 first: Data(16..23) for
        ' output 1, 24..31 for output 2, 32..39 for output 3 and 40..47 for output 4.
        strChan1Scene2Level = Data(17)
        strChan1Scene3Level = Data(18)
        strChan1Scene4Level = Data(19)
        strChan1Scene5Level = Data(20)
        strChan1Scene6Level = Data(21)
        strChan1Scene7Level = Data(22)
        strChan1Scene8Level = Data(23)

        Try
            ' Scales a 00..FF level to 0..100. The product is a Double and is rounded when stored
            ' in the Integer Value. For example, "80" (128) gives 50.2 and shows 50, "7F" (127)
            ' gives 49.8 and also shows 50, "01" gives 0 and "FF" gives 100. Any exception, from a
            ' non-hex string or from a result outside the bar's range, leaves the bar at 0.
            hsbOP1Scene1.Value = 100 / 255 * Convert.ToInt16(strChan1Scene1Level, 16)
        Catch ex As Exception
            hsbOP1Scene1.Value = 0
        End Try

        Try
            hsbOP1Scene2.Value = 100 / 255 * Convert.ToInt16(strChan1Scene2Level, 16)
        Catch ex As Exception
            hsbOP1Scene2.Value = 0
        End Try

        Try
            hsbOP1Scene3.Value = 100 / 255 * Convert.ToInt16(strChan1Scene3Level, 16)
        Catch ex As Exception
            hsbOP1Scene3.Value = 0
        End Try

        Try
            hsbOP1Scene4.Value = 100 / 255 * Convert.ToInt16(strChan1Scene4Level, 16)
        Catch ex As Exception
            hsbOP1Scene4.Value = 0
        End Try

        Try
            hsbOP1Scene5.Value = 100 / 255 * Convert.ToInt16(strChan1Scene5Level, 16)
        Catch ex As Exception
            hsbOP1Scene5.Value = 0
        End Try

        Try
            hsbOP1Scene6.Value = 100 / 255 * Convert.ToInt16(strChan1Scene6Level, 16)
        Catch ex As Exception
            hsbOP1Scene6.Value = 0
        End Try

        Try
            hsbOP1Scene7.Value = 100 / 255 * Convert.ToInt16(strChan1Scene7Level, 16)
        Catch ex As Exception
            hsbOP1Scene7.Value = 0
        End Try

        Try
            hsbOP1Scene8.Value = 100 / 255 * Convert.ToInt16(strChan1Scene8Level, 16)
        Catch ex As Exception
            hsbOP1Scene8.Value = 0
        End Try

        ' Output Two --------------------------------
        '   Scene One Level
        strChan2Scene1Level = Data(24)
        strChan2Scene2Level = Data(25)
        strChan2Scene3Level = Data(26)
        strChan2Scene4Level = Data(27)
        strChan2Scene5Level = Data(28)
        strChan2Scene6Level = Data(29)
        strChan2Scene7Level = Data(30)
        strChan2Scene8Level = Data(31)

        Try
            hsbOP2Scene1.Value = 100 / 255 * Convert.ToInt16(strChan2Scene1Level, 16)
        Catch ex As Exception
            hsbOP2Scene1.Value = 0
        End Try

        Try
            hsbOP2Scene2.Value = 100 / 255 * Convert.ToInt16(strChan2Scene2Level, 16)
        Catch ex As Exception
            hsbOP2Scene2.Value = 0
        End Try

        Try
            hsbOP2Scene3.Value = 100 / 255 * Convert.ToInt16(strChan2Scene3Level, 16)
        Catch ex As Exception
            hsbOP2Scene3.Value = 0
        End Try

        Try
            hsbOP2Scene4.Value = 100 / 255 * Convert.ToInt16(strChan2Scene4Level, 16)
        Catch ex As Exception
            hsbOP2Scene4.Value = 0
        End Try

        Try
            hsbOP2Scene5.Value = 100 / 255 * Convert.ToInt16(strChan2Scene5Level, 16)
        Catch ex As Exception
            hsbOP2Scene5.Value = 0
        End Try

        Try
            hsbOP2Scene6.Value = 100 / 255 * Convert.ToInt16(strChan2Scene6Level, 16)
        Catch ex As Exception
            hsbOP2Scene6.Value = 0
        End Try

        Try
            hsbOP2Scene7.Value = 100 / 255 * Convert.ToInt16(strChan2Scene7Level, 16)
        Catch ex As Exception
            hsbOP2Scene7.Value = 0
        End Try

        Try
            hsbOP2Scene8.Value = 100 / 255 * Convert.ToInt16(strChan2Scene8Level, 16)
        Catch ex As Exception
            hsbOP2Scene8.Value = 0
        End Try

        ' Output Three --------------------------------
        '   Scene One Level
        strChan3Scene2Level = Data(33)
        strChan3Scene3Level = Data(34)
        ' All eight output 3 strings are assigned before any is read, so the order of these
        ' assignments does not matter.
        strChan3Scene1Level = Data(32)
        strChan3Scene4Level = Data(35)
        strChan3Scene5Level = Data(36)
        strChan3Scene6Level = Data(37)
        strChan3Scene7Level = Data(38)
        strChan3Scene8Level = Data(39)

        Try
            hsbOP3Scene1.Value = 100 / 255 * Convert.ToInt16(strChan3Scene1Level, 16)
        Catch ex As Exception
            hsbOP3Scene1.Value = 0
        End Try

        Try
            hsbOP3Scene2.Value = 100 / 255 * Convert.ToInt16(strChan3Scene2Level, 16)
        Catch ex As Exception
            hsbOP3Scene2.Value = 0
        End Try

        Try
            hsbOP3Scene3.Value = 100 / 255 * Convert.ToInt16(strChan3Scene3Level, 16)
        Catch ex As Exception
            hsbOP3Scene3.Value = 0
        End Try

        Try
            hsbOP3Scene4.Value = 100 / 255 * Convert.ToInt16(strChan3Scene4Level, 16)
        Catch ex As Exception
            hsbOP3Scene4.Value = 0
        End Try

        Try
            hsbOP3Scene5.Value = 100 / 255 * Convert.ToInt16(strChan3Scene5Level, 16)
        Catch ex As Exception
            hsbOP3Scene5.Value = 0
        End Try

        Try
            hsbOP3Scene6.Value = 100 / 255 * Convert.ToInt16(strChan3Scene6Level, 16)
        Catch ex As Exception
            hsbOP3Scene6.Value = 0
        End Try

        Try
            hsbOP3Scene7.Value = 100 / 255 * Convert.ToInt16(strChan3Scene7Level, 16)
        Catch ex As Exception
            hsbOP3Scene7.Value = 0
        End Try

        Try
            hsbOP3Scene8.Value = 100 / 255 * Convert.ToInt16(strChan3Scene8Level, 16)
        Catch ex As Exception
            hsbOP3Scene8.Value = 0
        End Try

        ' Output Four --------------------------------
        '   Scene One Level
        strChan4Scene1Level = Data(40)
        strChan4Scene2Level = Data(41)
        strChan4Scene3Level = Data(42)
        strChan4Scene4Level = Data(43)
        strChan4Scene5Level = Data(44)
        strChan4Scene6Level = Data(45)
        strChan4Scene7Level = Data(46)
        strChan4Scene8Level = Data(47)

        Try
            hsbOP4Scene1.Value = 100 / 255 * Convert.ToInt16(strChan4Scene1Level, 16)
        Catch ex As Exception
            hsbOP4Scene1.Value = 0
        End Try

        Try
            hsbOP4Scene2.Value = 100 / 255 * Convert.ToInt16(strChan4Scene2Level, 16)
        Catch ex As Exception
            hsbOP4Scene2.Value = 0
        End Try

        Try
            hsbOP4Scene3.Value = 100 / 255 * Convert.ToInt16(strChan4Scene3Level, 16)
        Catch ex As Exception
            hsbOP4Scene3.Value = 0
        End Try

        Try
            hsbOP4Scene4.Value = 100 / 255 * Convert.ToInt16(strChan4Scene4Level, 16)
        Catch ex As Exception
            hsbOP4Scene4.Value = 0
        End Try

        Try
            hsbOP4Scene5.Value = 100 / 255 * Convert.ToInt16(strChan4Scene5Level, 16)
        Catch ex As Exception
            hsbOP4Scene5.Value = 0
        End Try

        Try
            hsbOP4Scene6.Value = 100 / 255 * Convert.ToInt16(strChan4Scene6Level, 16)
        Catch ex As Exception
            hsbOP4Scene6.Value = 0
        End Try

        Try
            hsbOP4Scene7.Value = 100 / 255 * Convert.ToInt16(strChan4Scene7Level, 16)
        Catch ex As Exception
            hsbOP4Scene7.Value = 0
        End Try

        Try
            hsbOP4Scene8.Value = 100 / 255 * Convert.ToInt16(strChan4Scene8Level, 16)
        Catch ex As Exception
            hsbOP4Scene8.Value = 0
        End Try

        ' This runs only after all 32 scene bars hold their final values, including any 0
        ' fallbacks.
        Update_Light_Level_Labels()


        ' Output Settings ++++++++++++++++++++++++++

        'zone
        Try
            ' Zones come from Data(52..55), one per output. Any exception, from parsing or from a
            ' value the control rejects, sets zone 1.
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


        'channel
        Try
            ' Channels come from Data(56..59). Master is checked only when the parsed channel is
            ' exactly 1.
            Output1Channel.Value = Convert.ToInt16(Data(56), 16)
            'master channel stuff
            If Output1Channel.Value = 1 Then
                Output1Master.Checked = True
            Else
                Output1Master.Checked = False
            End If
        Catch ex As Exception
            ' The fallback sets channel 1 but leaves Master unchecked, so a failed parse does not
            ' look like a stored channel 1.
            Output1Channel.Value = 1
            Output1Master.Checked = False
        End Try

        Try
            Output2Channel.Value = Convert.ToInt16(Data(57), 16)
            'master channel stuff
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
            'master channel stuff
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
            'master channel stuff
            If Output4Channel.Value = 1 Then
                Output4Master.Checked = True
            Else
                Output4Master.Checked = False
            End If
        Catch ex As Exception
            Output4Channel.Value = 1
            Output4Master.Checked = False
        End Try

        'fade rate
        Try
            ' Fade rates come from Data(60..63). Any exception sets rate 1.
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


        'QS200 addresses
        'The hex address of each of the four outputs is located at pos 64-71 
        ' Output 1: concat(Data(64), Data(65), to obtain the hex number 
        ' Output 2: concat(Data(66), Data(67), to obtain the hex number 
        ' Output 3: concat(Data(68), Data(69), to obtain the hex number 
        ' Output 4: concat(Data(70), Data(71), to obtain the hex number 

        strData = Data(64) & Data(65)
        Try
            ' The two entries form one 16-bit number, with the first entry as the high byte: "01"
            ' and "2C" give "012C", which is 300. Convert.ToInt16 returns "8000" to "FFFF" as
            ' negative numbers. A non-hex pair, or any value the control rejects, falls back to
            ' address 1.
            Output1QS200Address.Value = Convert.ToInt16(strData, 16)
        Catch ex As Exception
            Output1QS200Address.Value = 1
        End Try

        strData = Data(66) & Data(67)
        Try
            Output2QS200Address.Value = Convert.ToInt16(strData, 16)
        Catch ex As Exception
            Output2QS200Address.Value = 1
        End Try

        strData = Data(68) & Data(69)
        Try
            Output3QS200Address.Value = Convert.ToInt16(strData, 16)
        Catch ex As Exception
            Output3QS200Address.Value = 1
        End Try

        strData = Data(70) & Data(71)
        Try
            Output4QS200Address.Value = Convert.ToInt16(strData, 16)
        Catch ex As Exception
            Output4QS200Address.Value = 1
        End Try





        ' Output Type Support Check
        rbMerlin.Visible = False
        rbQS200.Visible = False
        rbDMX.Visible = False

        'Cases to check against data(82)
        '0x01 = Visible Merlin & Checked Merlin
        '0x02 = Visible QS200 & Checked QS200
        '0x03 = Visible Both & Checked QS200
        '0x04 = Visible DMX512 & Checked DMX
        '0x05 = Visible Merlin & DMX512 & Checked DMX
        '0x06 = Visible QS200 & DMX512 & Checked QS200
        'anything else = all visible

        Select Case Convert.ToInt16(Data(82), 16)
            ' This runs after the Data(12) selection, so the supported-type mask in Data(82) has
            ' the last word and can move the check away from the stored network type. Each bit
            ' marks one type: 1 is Merlin, 2 is QS200 and 4 is DMX. All three buttons were hidden
            ' just above, so only the types this value names become visible. The parse has no Try,
            ' so a non-hex Data(82) throws here, after everything else has already been loaded.
            Case &H1
                rbMerlin.Visible = True
                If rbMerlin.Checked = False Then
                    rbMerlin.Checked = True
                End If
            Case &H2
                rbQS200.Visible = True
                If rbQS200.Checked = False Then
                    rbQS200.Checked = True
                End If
            ' Only a DMX selection is moved, to QS200; a stored Merlin or QS200 choice stays
            ' checked.
            Case &H3 'Currenty Code both cases to go to QS200
                rbMerlin.Visible = True
                rbQS200.Visible = True
                If rbDMX.Checked = True Then
                    rbQS200.Checked = True
                End If
            Case &H4
                rbDMX.Visible = True
                If rbDMX.Checked = False Then
                    rbDMX.Checked = True
                End If
            Case &H5
                rbMerlin.Visible = True
                rbDMX.Visible = True
                ' Only a QS200 selection is moved, to DMX; a stored Merlin choice stays checked.
                If rbQS200.Checked = True Then
                    rbDMX.Checked = True
                End If
            Case &H6
                rbQS200.Visible = True
                rbDMX.Visible = True
                ' Only a Merlin selection is moved, to QS200; a stored DMX choice stays checked.
                If rbMerlin.Checked = True Then
                    rbQS200.Checked = True
                End If
            ' This covers 0, 7 and anything above 7. All three types are shown and the checked one
            ' is left as Data(12) set it.
            Case Else
                'enable all ... default
                rbMerlin.Visible = True
                rbQS200.Visible = True
                rbDMX.Visible = True

        End Select


        Return True
    End Function

End Class
