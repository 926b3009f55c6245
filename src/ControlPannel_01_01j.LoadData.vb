' Loads one unit's stored settings, passed as an array of two-digit hex strings read by fixed
' position, into the controls of this panel. The model code in Data(114) comes first and decides
' which per-output groups are shown and how the mode buttons are captioned. For some models it
' also decides how the relay on/off levels and the dimmer or switch mode are read, and which tab
' pages TabControl1 holds. After that, every model goes through the same steps: disable flags,
' output system, DSI/DALI choice, scene levels, zone/channel/fade/address values, the processor
' buttons allowed by Data(82), and the min/max levels. Results land in the controls and in class
' fields such as intHexRelay1On and strChan1Scene1Level that the rest of the class shares. Later
' sections can override what earlier ones set, so the order of the sections matters.
Imports System.IO.Ports
Partial Public Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Data must hold at least 115 entries, because index 114 is read. The call returns True when
    ''' it reaches the end. Some values are read without a Try block: Data(11), Data(82), Data(83)
    ''' for models 03, 05 and 0B, and Data(84) to Data(91). If any of these fails to parse, the
    ''' exception goes to the caller and the panel is left partly updated.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        ' tempString joins two hex bytes for each QS200 address, sequentialTempstring holds the
        ' disable flags as binary digits, and outSys holds the output system code from Data(12).
        Dim tempString As String
        Dim sequentialTempstring As String
        Dim outSys As String
        ' Unchecks chkSequential before anything else is loaded, so it is cleared even if a later
        ' step throws.
        If chkSequential.Checked Then chkSequential.Checked = False
        Dim zone As String = Data(114)
        ' Each Case is a model code written as two uppercase hex digits. The match is an exact
        ' string comparison, so text such as "0a" or "3" falls to Case Else, which hides every
        ' per-output group.
        Select Case Data(114)
            Case "03" 'Case "03" - actual operating system # that is stored
                OP1_OutputSettings_Relay.Visible = True ' = OP1 is the actual output output 1 settings
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = True
                OP4_OutputSettings_Relay.Visible = True
                ' Captions are set on all four outputs even when outputs 3 and 4 are hidden. A
                ' model that shows them therefore finds the same captions.
                rbOP11To10.Text = "Dimmer"
                rbOP21To10.Text = "Dimmer"
                rbOP31To10.Text = "Dimmer"
                rbOP41To10.Text = "Dimmer"
                rbOP1Relay.Text = "Switch Mode"
                rbOP2Relay.Text = "Switch Mode"
                rbOP3Relay.Text = "Switch Mode"
                rbOP4Relay.Text = "Switch Mode"
                ' Relay and digital settings groups are never both shown. Relay groups appear for
                ' 03, 05, 08, 0B, 0C and 10, digital groups for 02, 06 and 0A, and neither for
                ' unknown codes.
                OP1_OutputSettings_Digital.Visible = False
                OP2_OutputSettings_Digital.Visible = False
                OP3_OutputSettings_Digital.Visible = False
                OP4_OutputSettings_Digital.Visible = False
                ' Address, light level and min/max groups are shown for every output the model
                ' has; here that is all four.
                Output1Address.Visible = True
                Output2Address.Visible = True
                Output3Address.Visible = True
                Output4Address.Visible = True
                OP1LightLevels.Visible = True
                OP2LightLevels.Visible = True
                OP3LightLevels.Visible = True
                OP4LightLevels.Visible = True
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True

                ' ConvertHexToPercent turns each stored byte into the level that is shown.
                ' Data(72) to Data(75) are the on levels and Data(76) to Data(79) the off levels
                ' for outputs 1 to 4. The results are kept in class fields, not locals, so other
                ' members see the levels from this load.
                intHexRelay1On = ConvertHexToPercent(Data(72)) 'Grab the values from the unit and set to integer values
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                'set light level text according to above data
                vsbOP1RelayOnLevel.Value = 101 - (intHexRelay1On)
                ' The scroll bar above holds 101 minus the level, so a higher level sits nearer
                ' the top of the vertical bar. A level of 100 gives 1 and a level of 1 gives 100.
                ' The label shows the level itself, converted to text. A result outside the bar's
                ' Minimum to Maximum range makes the Value assignment throw, and nothing here
                ' catches it.
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = 101 - (intHexRelay2On)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = 101 - (intHexRelay3On)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = 101 - (intHexRelay4On)
                lblOP4RelayOnLevel.Text = intHexRelay4On
                vsbOP1RelayOffLevel.Value = 101 - (intHexRelay1Off)
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - (intHexRelay2Off)
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - (intHexRelay3Off)
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - (intHexRelay4Off)
                lblOP4RelayOffLevel.Text = intHexRelay4Off

                ' Data(83) holds one mode bit per output. Example: "05" is 5, which
                ' Convert.ToString writes as "101"; the loop below pads it to "00000101".
                Dim outputMode As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)
                ' Padding to eight digits pins index 7 to the lowest bit. A value above FF would
                ' give more than eight digits and shift every index used below.
                Do While (outputMode.Length < 8)
                    outputMode = "0" + outputMode
                Loop
                ' Output system "00" is the same code that checks rbMerlin further down. It forces
                ' all bits on, so every output loads in dimmer mode regardless of Data(83).
                If Data(12) = "00" Then outputMode = "11111111"

                ' Index 7 is bit 0 for output 1, index 6 is bit 1 for output 2, and so on down to
                ' index 4 for output 4; the upper four bits are ignored. The digit is compared
                ' with the number 1, so "1" picks the dimmer button and "0" the switch button.
                ' With "00000101", outputs 1 and 3 become dimmer and outputs 2 and 4 switch mode.
                If outputMode.Substring(7, 1) = 1 Then rbOP11To10.Checked = True Else rbOP1Relay.Checked = True
                If outputMode.Substring(6, 1) = 1 Then rbOP21To10.Checked = True Else rbOP2Relay.Checked = True
                If outputMode.Substring(5, 1) = 1 Then rbOP31To10.Checked = True Else rbOP3Relay.Checked = True
                If outputMode.Substring(4, 1) = 1 Then rbOP41To10.Checked = True Else rbOP4Relay.Checked = True

                ' Model 03 leaves all eight mode buttons enabled, even when output system "00"
                ' forced dimmer mode. Models 05 and 0B lock the buttons in that case.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

                ' The tab set is cleared and rebuilt from pages held on the default MisaNor form
                ' instance, so the order is fixed on each load. For model 03, output system "00"
                ' shows pages 0, 1 and 2, and any other system shows pages 0 and 1.
                If Data(12) = "00" Then
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_0)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_1)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_2)
                Else
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_0)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_1)
                End If

            ' Model 05 shows all four outputs and reads levels and mode bits exactly as model 03
            ' does. Output system "00" is handled differently in the block further down.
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True

                ' Same byte positions as model 03: on levels from Data(72) to Data(75), off levels
                ' from Data(76) to Data(79).
                intHexRelay1On = ConvertHexToPercent(Data(72)) 'Grab the values from the unit and set to integer values
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                vsbOP1RelayOnLevel.Value = 101 - (intHexRelay1On)
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = 101 - (intHexRelay2On)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = 101 - (intHexRelay3On)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = 101 - (intHexRelay4On)
                lblOP4RelayOnLevel.Text = intHexRelay4On
                vsbOP1RelayOffLevel.Value = 101 - (intHexRelay1Off)
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - (intHexRelay2Off)
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - (intHexRelay3Off)
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - (intHexRelay4Off)
                lblOP4RelayOffLevel.Text = intHexRelay4Off

                ' Mode bits are decoded from Data(83) and padded to eight digits exactly as for
                ' model 03.
                Dim outputMode As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)
                Do While (outputMode.Length < 8)
                    outputMode = "0" + outputMode
                Loop
                If Data(12) = "00" Then outputMode = "11111111"

                If outputMode.Substring(7, 1) = 1 Then rbOP11To10.Checked = True Else rbOP1Relay.Checked = True
                If outputMode.Substring(6, 1) = 1 Then rbOP21To10.Checked = True Else rbOP2Relay.Checked = True
                If outputMode.Substring(5, 1) = 1 Then rbOP31To10.Checked = True Else rbOP3Relay.Checked = True
                If outputMode.Substring(4, 1) = 1 Then rbOP41To10.Checked = True Else rbOP4Relay.Checked = True

                ' With output system "00", the dimmer buttons are checked again after the bit
                ' test. All eight mode buttons are then disabled, so the mode cannot be changed
                ' from this panel, and the tabs become pages 0 and 2. Any other system enables the
                ' buttons and shows pages 0 and 1.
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
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_0)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_2)
                Else
                    ' Re-enabling is needed because an earlier load of a 05 or 0B unit with system
                    ' "00" may have left these buttons disabled.
                    rbOP11To10.Enabled = True
                    rbOP21To10.Enabled = True
                    rbOP31To10.Enabled = True
                    rbOP41To10.Enabled = True
                    rbOP1Relay.Enabled = True
                    rbOP2Relay.Enabled = True
                    rbOP3Relay.Enabled = True
                    rbOP4Relay.Enabled = True
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_0)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_1)
                End If

            ' Models 06, 02 and 0A only change which groups are visible. Relay levels, mode
            ' buttons and tab pages keep whatever an earlier load or the designer left in them.
            Case "06"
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True

            ' Model 02 shows digital settings, addresses, light levels and min/max for outputs 1
            ' and 2 only, and hides every group of outputs 3 and 4.
            Case "02"
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False

            Case "08" 'Case "08" = the 01-32v mod
                OP1_OutputSettings_Relay.Visible = True
                OP2_OutputSettings_Relay.Visible = True
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
                ' Models 08, 0C and 10 caption the mode buttons "1-10 Controller" and "Relay".
                ' Instead of reading mode bits from Data(83), they infer each output's mode from
                ' its own on and off levels.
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False

                ' If both levels are below 2, the 1-10 controller button is checked and both
                ' labels show 1, without moving the scroll bars. Anything else checks the relay
                ' button and loads both levels into labels and bars. Example: on 1 and off 0 give
                ' controller mode; on 1 and off 40 give relay mode.
                intHexRelay1On = ConvertHexToPercent(Data(72)) 'Grab the values from the unit and set to integer values
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1
                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - (intHexRelay1On)
                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - (intHexRelay1Off)
                End If

                ' Model 08 reads only outputs 1 and 2. The fields and controls of outputs 3 and 4
                ' keep the values an earlier load gave them.
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                If intHexRelay2On < 2 And intHexRelay2Off < 2 Then
                    rbOP21To10.Checked = True
                    lblOP2RelayOnLevel.Text = 1
                    lblOP2RelayOffLevel.Text = 1
                Else
                    rbOP2Relay.Checked = True
                    lblOP2RelayOnLevel.Text = intHexRelay2On
                    vsbOP2RelayOnLevel.Value = 101 - (intHexRelay2On)
                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - (intHexRelay2Off)
                End If

                ' All mode buttons are enabled here, undoing any lock left by an earlier 05 or 0B
                ' load with output system "00". The tab pages are not touched for this model.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

            ' Model 0A sets the same groups as 02: digital settings for outputs 1 and 2, and
            ' nothing shown for outputs 3 and 4.
            Case "0A"
                OP1_OutputSettings_Relay.Visible = False
                OP2_OutputSettings_Relay.Visible = False
                OP3_OutputSettings_Relay.Visible = False
                OP4_OutputSettings_Relay.Visible = False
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False

            ' Model 0B shows only outputs 1 and 2, yet reads levels and mode bits for all four,
            ' exactly as model 05 does. The hidden outputs 3 and 4 are set as well.
            Case "0B"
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False

                intHexRelay1On = ConvertHexToPercent(Data(72)) 'Grab the values from the unit and set to integer values
                intHexRelay2On = ConvertHexToPercent(Data(73))
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                intHexRelay2Off = ConvertHexToPercent(Data(77))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                intHexRelay4Off = ConvertHexToPercent(Data(79))

                vsbOP1RelayOnLevel.Value = 101 - (intHexRelay1On)
                lblOP1RelayOnLevel.Text = intHexRelay1On
                vsbOP2RelayOnLevel.Value = 101 - (intHexRelay2On)
                lblOP2RelayOnLevel.Text = intHexRelay2On
                vsbOP3RelayOnLevel.Value = 101 - (intHexRelay3On)
                lblOP3RelayOnLevel.Text = intHexRelay3On
                vsbOP4RelayOnLevel.Value = 101 - (intHexRelay4On)
                lblOP4RelayOnLevel.Text = intHexRelay4On
                vsbOP1RelayOffLevel.Value = 101 - (intHexRelay1Off)
                lblOP1RelayOffLevel.Text = intHexRelay1Off
                vsbOP2RelayOffLevel.Value = 101 - (intHexRelay2Off)
                lblOP2RelayOffLevel.Text = intHexRelay2Off
                vsbOP3RelayOffLevel.Value = 101 - (intHexRelay3Off)
                lblOP3RelayOffLevel.Text = intHexRelay3Off
                vsbOP4RelayOffLevel.Value = 101 - (intHexRelay4Off)
                lblOP4RelayOffLevel.Text = intHexRelay4Off

                ' Same eight-digit decoding as model 03: index 7 is output 1, down to index 4 for
                ' output 4.
                Dim outputMode As String = Convert.ToString(Convert.ToInt16(Data(83), 16), 2)
                Do While (outputMode.Length < 8)
                    outputMode = "0" + outputMode
                Loop
                If Data(12) = "00" Then outputMode = "11111111"

                If outputMode.Substring(7, 1) = 1 Then rbOP11To10.Checked = True Else rbOP1Relay.Checked = True
                If outputMode.Substring(6, 1) = 1 Then rbOP21To10.Checked = True Else rbOP2Relay.Checked = True
                If outputMode.Substring(5, 1) = 1 Then rbOP31To10.Checked = True Else rbOP3Relay.Checked = True
                If outputMode.Substring(4, 1) = 1 Then rbOP41To10.Checked = True Else rbOP4Relay.Checked = True

                ' Same rule as model 05. Output system "00" locks every mode button with dimmer
                ' checked and shows pages 0 and 2; any other system enables them and shows pages 0
                ' and 1.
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
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_0)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_2)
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
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_0)
                    TabControl1.TabPages.Add(My.Forms.MisaNor.TabStore_01_01j_1)
                End If

            ' Model 0C shows all four outputs and applies the below-2 rule of model 08 to each of
            ' them.
            Case "0C"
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = True
                gb_OP4_MinMax.Visible = True

                ' On and off levels pair up by output: Data(72) with Data(76) for output 1,
                ' through Data(75) with Data(79) for output 4.
                intHexRelay1On = ConvertHexToPercent(Data(72)) 'Grab the values from the unit and set to integer values
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1
                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - (intHexRelay1On)
                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - (intHexRelay1Off)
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
                    vsbOP2RelayOnLevel.Value = 101 - (intHexRelay2On)
                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - (intHexRelay2Off)
                End If

                ' In controller mode the scroll bars of output 3 are left where they were, and
                ' only the labels are forced to 1.
                intHexRelay3On = ConvertHexToPercent(Data(74))
                intHexRelay3Off = ConvertHexToPercent(Data(78))
                If intHexRelay3On < 2 And intHexRelay3Off < 2 Then
                    rbOP31To10.Checked = True
                    lblOP3RelayOnLevel.Text = 1
                    lblOP3RelayOffLevel.Text = 1
                Else
                    rbOP3Relay.Checked = True
                    lblOP3RelayOnLevel.Text = intHexRelay3On
                    vsbOP3RelayOnLevel.Value = 101 - (intHexRelay3On)
                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = 101 - (intHexRelay3Off)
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
                    vsbOP4RelayOnLevel.Value = 101 - (intHexRelay4On)
                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = 101 - (intHexRelay4Off)
                End If

                ' Buttons are enabled for the same reason as in model 08. This model does not
                ' rebuild the tabs either.
                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

            Case "10" 'Case "10" = the 01-32v dimmer mod
                ' Model 10 shows outputs 1 and 2 only, but like 0C it applies the below-2 rule to
                ' all four outputs, so the hidden outputs 3 and 4 are still set.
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
                gb_OP1_MinMax.Visible = True
                gb_OP2_MinMax.Visible = True
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False

                intHexRelay1On = ConvertHexToPercent(Data(72)) 'Grab the values from the unit and set to integer values
                intHexRelay1Off = ConvertHexToPercent(Data(76))
                If intHexRelay1On < 2 And intHexRelay1Off < 2 Then
                    rbOP11To10.Checked = True
                    lblOP1RelayOnLevel.Text = 1
                    lblOP1RelayOffLevel.Text = 1
                Else
                    rbOP1Relay.Checked = True
                    lblOP1RelayOnLevel.Text = intHexRelay1On
                    vsbOP1RelayOnLevel.Value = 101 - (intHexRelay1On)
                    lblOP1RelayOffLevel.Text = intHexRelay1Off
                    vsbOP1RelayOffLevel.Value = 101 - (intHexRelay1Off)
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
                    vsbOP2RelayOnLevel.Value = 101 - (intHexRelay2On)
                    lblOP2RelayOffLevel.Text = intHexRelay2Off
                    vsbOP2RelayOffLevel.Value = 101 - (intHexRelay2Off)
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
                    vsbOP3RelayOnLevel.Value = 101 - (intHexRelay3On)
                    lblOP3RelayOffLevel.Text = intHexRelay3Off
                    vsbOP3RelayOffLevel.Value = 101 - (intHexRelay3Off)
                End If

                ' Output 4 uses Data(75) and Data(79), with the same rule and the same label value
                ' of 1 in controller mode.
                intHexRelay4On = ConvertHexToPercent(Data(75))
                intHexRelay4Off = ConvertHexToPercent(Data(79))
                If intHexRelay4On < 2 And intHexRelay4Off < 2 Then
                    rbOP41To10.Checked = True
                    lblOP4RelayOnLevel.Text = 1
                    lblOP4RelayOffLevel.Text = 1
                Else
                    rbOP4Relay.Checked = True
                    lblOP4RelayOnLevel.Text = intHexRelay4On
                    vsbOP4RelayOnLevel.Value = 101 - (intHexRelay4On)
                    lblOP4RelayOffLevel.Text = intHexRelay4Off
                    vsbOP4RelayOffLevel.Value = 101 - (intHexRelay4Off)
                End If

                rbOP11To10.Enabled = True
                rbOP21To10.Enabled = True
                rbOP31To10.Enabled = True
                rbOP41To10.Enabled = True
                rbOP1Relay.Enabled = True
                rbOP2Relay.Enabled = True
                rbOP3Relay.Enabled = True
                rbOP4Relay.Enabled = True

            ' Unknown model codes hide every per-output group. Mode buttons, relay levels and tab
            ' pages are left as they were.
            Case Else
                Dim unknownModel As Object = Data(114)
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
                gb_OP1_MinMax.Visible = False
                gb_OP2_MinMax.Visible = False
                gb_OP3_MinMax.Visible = False
                gb_OP4_MinMax.Visible = False
        End Select

        Dim disableOP As Int16 'Disable Output Code (zone, #xx) retrieved from database
        ' Data(11) holds one disable bit per output. Example: "05" is 5, binary "101", which the
        ' loop below pads to "0101".
        disableOP = Convert.ToInt16(Data(11), 16)
        sequentialTempstring = Convert.ToString(disableOP, 2) ' sets thte disableop into the comparable binary string
        ' Padding to four digits keeps every index below valid. Indexing from the right end with
        ' Length minus n means a longer string still maps its lowest bit to output 1.
        Do While (sequentialTempstring.Length < 4) 'loop to add "0"s to the left of the string until it is 4 characters long
            sequentialTempstring = "0" + sequentialTempstring
        Loop

        ' A 0 bit checks the output's chk_DisableOuput box and a 1 bit clears it. With "0101",
        ' output 1 (last digit 1) is cleared, output 2 is checked, output 3 is cleared and output
        ' 4 is checked.
        If sequentialTempstring.Substring(sequentialTempstring.Length - 1, 1) = "0" Then 'output 1 is enabled
            chk_DisableOuput_1.Checked = True
        Else
            chk_DisableOuput_1.Checked = False
        End If

        If sequentialTempstring.Substring(sequentialTempstring.Length - 2, 1) = "0" Then 'output 2 is enabled
            chk_DisableOuput_2.Checked = True
        Else
            chk_DisableOuput_2.Checked = False
        End If

        If sequentialTempstring.Substring(sequentialTempstring.Length - 3, 1) = "0" Then 'output 3 is enabled
            chk_DisableOuput_3.Checked = True
        Else
            chk_DisableOuput_3.Checked = False
        End If

        If sequentialTempstring.Substring(sequentialTempstring.Length - 4, 1) = "0" Then 'output 4 is enabled
            chk_DisableOuput_4.Checked = True
        Else
            chk_DisableOuput_4.Checked = False
        End If

        ' The output system code picks the processor button: "00" Merlin, "01" QS200, "02" DMX,
        ' and anything else QS200. The Data(82) block further down may hide the chosen button and
        ' move the check.
        outSys = Data(12)
        Select Case outSys
            Case "00"
                rbMerlin.Checked = True

            Case "01"
                rbQS200.Checked = True

            Case "02"
                rbDMX.Checked = True

            Case Else
                rbQS200.Checked = True

        End Select

        ' Only the exact text "00" in Data(13) selects DSI for output 1. Any other text, including
        ' a malformed value, selects DALI.
        If Data(13) = "00" Then
            rbOP1_DSI.Checked = True
        Else
            rbOP1_DALI.Checked = True
        End If

        ' INITIALIZE THE CHANNEL 1 STRING VALUES (SELECTS THIS FROM THE DATASTRING)
        strChan1Scene1Level = Data(16)
        ' The raw hex text goes into class fields before conversion, so other members still have
        ' it even when it does not parse. Scene m of output n comes from Data(16 + 8 × (n − 1) + m
        ' − 1), running from Data(16) to Data(47).
        strChan1Scene2Level = Data(17)
        strChan1Scene3Level = Data(18)
        strChan1Scene4Level = Data(19)
        strChan1Scene5Level = Data(20)
        strChan1Scene6Level = Data(21)
        strChan1Scene7Level = Data(22)
        strChan1Scene8Level = Data(23)

        ' Each scene byte is scaled from 0–255 to 0–100. 100 / 255 is a floating division, and the
        ' product is rounded when stored in the Integer Value. Example: "80" is 128, giving 50.2
        ' and a value of 50; "FF" gives 100. Text that does not parse, or a result the scroll bar
        ' rejects, sets the bar to 0 instead.
        Try : hsbOP1Scene1.Value = (100 / 255) * Convert.ToInt16(strChan1Scene1Level, 16) : Catch ex As Exception : hsbOP1Scene1.Value = 0 : End Try
        Try : hsbOP1Scene2.Value = (100 / 255) * Convert.ToInt16(strChan1Scene2Level, 16) : Catch ex As Exception : hsbOP1Scene2.Value = 0 : End Try
        Try : hsbOP1Scene3.Value = (100 / 255) * Convert.ToInt16(strChan1Scene3Level, 16) : Catch ex As Exception : hsbOP1Scene3.Value = 0 : End Try
        Try : hsbOP1Scene4.Value = (100 / 255) * Convert.ToInt16(strChan1Scene4Level, 16) : Catch ex As Exception : hsbOP1Scene4.Value = 0 : End Try
        Try : hsbOP1Scene5.Value = (100 / 255) * Convert.ToInt16(strChan1Scene5Level, 16) : Catch ex As Exception : hsbOP1Scene5.Value = 0 : End Try
        Try : hsbOP1Scene6.Value = (100 / 255) * Convert.ToInt16(strChan1Scene6Level, 16) : Catch ex As Exception : hsbOP1Scene6.Value = 0 : End Try
        Try : hsbOP1Scene7.Value = (100 / 255) * Convert.ToInt16(strChan1Scene7Level, 16) : Catch ex As Exception : hsbOP1Scene7.Value = 0 : End Try
        Try : hsbOP1Scene8.Value = (100 / 255) * Convert.ToInt16(strChan1Scene8Level, 16) : Catch ex As Exception : hsbOP1Scene8.Value = 0 : End Try

        ' INITIALIZE THE CHANNEL 2 STRING VALUES (SELECTS THIS FROM THE DATASTRING)
        strChan2Scene1Level = Data(24)
        strChan2Scene2Level = Data(25)
        strChan2Scene3Level = Data(26)
        strChan2Scene4Level = Data(27)
        strChan2Scene5Level = Data(28)
        strChan2Scene6Level = Data(29)
        strChan2Scene7Level = Data(30)
        strChan2Scene8Level = Data(31)

        ' Output 2 scenes come from Data(24) to Data(31), with the same scaling and the same
        ' fallback to 0.
        Try : hsbOP2Scene1.Value = (100 / 255) * Convert.ToInt16(strChan2Scene1Level, 16) : Catch ex As Exception : hsbOP2Scene1.Value = 0 : End Try
        Try : hsbOP2Scene2.Value = (100 / 255) * Convert.ToInt16(strChan2Scene2Level, 16) : Catch ex As Exception : hsbOP2Scene2.Value = 0 : End Try
        Try : hsbOP2Scene3.Value = (100 / 255) * Convert.ToInt16(strChan2Scene3Level, 16) : Catch ex As Exception : hsbOP2Scene3.Value = 0 : End Try
        Try : hsbOP2Scene4.Value = (100 / 255) * Convert.ToInt16(strChan2Scene4Level, 16) : Catch ex As Exception : hsbOP2Scene4.Value = 0 : End Try
        Try : hsbOP2Scene5.Value = (100 / 255) * Convert.ToInt16(strChan2Scene5Level, 16) : Catch ex As Exception : hsbOP2Scene5.Value = 0 : End Try
        Try : hsbOP2Scene6.Value = (100 / 255) * Convert.ToInt16(strChan2Scene6Level, 16) : Catch ex As Exception : hsbOP2Scene6.Value = 0 : End Try
        Try : hsbOP2Scene7.Value = (100 / 255) * Convert.ToInt16(strChan2Scene7Level, 16) : Catch ex As Exception : hsbOP2Scene7.Value = 0 : End Try
        Try : hsbOP2Scene8.Value = (100 / 255) * Convert.ToInt16(strChan2Scene8Level, 16) : Catch ex As Exception : hsbOP2Scene8.Value = 0 : End Try

        ' INITIALIZE THE CHANNEL 3 STRING VALUES (SELECTS THIS FROM THE DATASTRING)
        strChan3Scene2Level = Data(33)
        strChan3Scene3Level = Data(34)
        strChan3Scene1Level = Data(32)
        strChan3Scene4Level = Data(35)
        strChan3Scene5Level = Data(36)
        strChan3Scene6Level = Data(37)
        strChan3Scene7Level = Data(38)
        strChan3Scene8Level = Data(39)

        ' Output 3 scenes come from Data(32) to Data(39), with the same scaling and fallback.
        Try : hsbOP3Scene1.Value = (100 / 255) * Convert.ToInt16(strChan3Scene1Level, 16) : Catch ex As Exception : hsbOP3Scene1.Value = 0 : End Try
        Try : hsbOP3Scene2.Value = (100 / 255) * Convert.ToInt16(strChan3Scene2Level, 16) : Catch ex As Exception : hsbOP3Scene2.Value = 0 : End Try
        Try : hsbOP3Scene3.Value = (100 / 255) * Convert.ToInt16(strChan3Scene3Level, 16) : Catch ex As Exception : hsbOP3Scene3.Value = 0 : End Try
        Try : hsbOP3Scene4.Value = (100 / 255) * Convert.ToInt16(strChan3Scene4Level, 16) : Catch ex As Exception : hsbOP3Scene4.Value = 0 : End Try
        Try : hsbOP3Scene5.Value = (100 / 255) * Convert.ToInt16(strChan3Scene5Level, 16) : Catch ex As Exception : hsbOP3Scene5.Value = 0 : End Try
        Try : hsbOP3Scene6.Value = (100 / 255) * Convert.ToInt16(strChan3Scene6Level, 16) : Catch ex As Exception : hsbOP3Scene6.Value = 0 : End Try
        Try : hsbOP3Scene7.Value = (100 / 255) * Convert.ToInt16(strChan3Scene7Level, 16) : Catch ex As Exception : hsbOP3Scene7.Value = 0 : End Try
        Try : hsbOP3Scene8.Value = (100 / 255) * Convert.ToInt16(strChan3Scene8Level, 16) : Catch ex As Exception : hsbOP3Scene8.Value = 0 : End Try


        ' INITIALIZE THE CHANNEL 4 STRING VALUES (SELECTS THIS FROM THE DATASTRING)
        strChan4Scene1Level = Data(40)
        ' Output 4 scenes come from Data(40) to Data(47), the last scene bytes in the array.
        strChan4Scene2Level = Data(41)
        strChan4Scene3Level = Data(42)
        strChan4Scene4Level = Data(43)
        strChan4Scene5Level = Data(44)
        strChan4Scene6Level = Data(45)
        strChan4Scene7Level = Data(46)
        strChan4Scene8Level = Data(47)

        Try : hsbOP4Scene1.Value = (100 / 255) * Convert.ToInt16(strChan4Scene1Level, 16) : Catch ex As Exception : hsbOP4Scene1.Value = 0 : End Try
        Try : hsbOP4Scene2.Value = (100 / 255) * Convert.ToInt16(strChan4Scene2Level, 16) : Catch ex As Exception : hsbOP4Scene2.Value = 0 : End Try
        Try : hsbOP4Scene3.Value = (100 / 255) * Convert.ToInt16(strChan4Scene3Level, 16) : Catch ex As Exception : hsbOP4Scene3.Value = 0 : End Try
        Try : hsbOP4Scene4.Value = (100 / 255) * Convert.ToInt16(strChan4Scene4Level, 16) : Catch ex As Exception : hsbOP4Scene4.Value = 0 : End Try
        Try : hsbOP4Scene5.Value = (100 / 255) * Convert.ToInt16(strChan4Scene5Level, 16) : Catch ex As Exception : hsbOP4Scene5.Value = 0 : End Try
        Try : hsbOP4Scene6.Value = (100 / 255) * Convert.ToInt16(strChan4Scene6Level, 16) : Catch ex As Exception : hsbOP4Scene6.Value = 0 : End Try
        Try : hsbOP4Scene7.Value = (100 / 255) * Convert.ToInt16(strChan4Scene7Level, 16) : Catch ex As Exception : hsbOP4Scene7.Value = 0 : End Try
        Try : hsbOP4Scene8.Value = (100 / 255) * Convert.ToInt16(strChan4Scene8Level, 16) : Catch ex As Exception : hsbOP4Scene8.Value = 0 : End Try

        ' Runs only after all 32 scene scroll bars have their new values, so anything it reads
        ' from those bars reflects this load rather than the previous one.
        Call Update_Light_Level_Labels() 'update the respective labels and addresses for the outputs

        'OP1 = zone 1
        'OP2 = zone 2
        'OP3 = zone 3
        'OP4 = zone 4

        Try : Output1Zone.Value = CInt(Convert.ToInt16(Data(52), 16)) : Catch ex As Exception : Output1Zone.Value = 1 : End Try
        ' Zones come from Data(52) to Data(55) for outputs 1 to 4. A value that fails to parse, or
        ' that the control rejects, falls back to 1.
        Try : Output2Zone.Value = CInt(Convert.ToInt16(Data(53), 16)) : Catch ex As Exception : Output2Zone.Value = 1 : End Try
        Try : Output3Zone.Value = CInt(Convert.ToInt16(Data(54), 16)) : Catch ex As Exception : Output3Zone.Value = 1 : End Try
        Try : Output4Zone.Value = CInt(Convert.ToInt16(Data(55), 16)) : Catch ex As Exception : Output4Zone.Value = 1 : End Try

        ' Channels come from Data(56) to Data(59). A channel of 1 checks the output's Master box
        ' and any other channel clears it. On failure the channel is set to 1 while Master is left
        ' unchecked.
        Try : Output1Channel.Value = CInt(Convert.ToInt16(Data(56), 16))
            If Output1Channel.Value = 1 Then Output1Master.Checked = True Else Output1Master.Checked = False
        Catch ex As Exception : Output1Channel.Value = 1 : Output1Master.Checked = False : End Try

        Try : Output2Channel.Value = CInt(Convert.ToInt16(Data(57), 16))
            If Output2Channel.Value = 1 Then Output2Master.Checked = True Else Output2Master.Checked = False
        Catch ex As Exception : Output2Channel.Value = 1 : Output2Master.Checked = False : End Try

        Try : Output3Channel.Value = CInt(Convert.ToInt16(Data(58), 16))
            If Output3Channel.Value = 1 Then Output3Master.Checked = True Else Output3Master.Checked = False
        Catch ex As Exception : Output3Channel.Value = 1 : Output3Master.Checked = False : End Try

        Try : Output4Channel.Value = CInt(Convert.ToInt16(Data(59), 16))
            If Output4Channel.Value = 1 Then Output4Master.Checked = True Else Output4Master.Checked = False
        Catch ex As Exception : Output4Channel.Value = 1 : Output4Master.Checked = False : End Try


        ' Fade values come from Data(60) to Data(63), with 1 as the fallback on any failure.
        Try : Output1Fade.Value = CInt(Convert.ToInt16(Data(60), 16)) : Catch ex As Exception : Output1Fade.Value = 1 : End Try
        Try : Output2Fade.Value = CInt(Convert.ToInt16(Data(61), 16)) : Catch ex As Exception : Output2Fade.Value = 1 : End Try
        Try : Output3Fade.Value = CInt(Convert.ToInt16(Data(62), 16)) : Catch ex As Exception : Output3Fade.Value = 1 : End Try
        Try : Output4Fade.Value = CInt(Convert.ToInt16(Data(63), 16)) : Catch ex As Exception : Output4Fade.Value = 1 : End Try

        ' Each QS200 address spans two bytes, high byte first. Example: "01" and "2C" join to
        ' "012C", which is 300. Convert.ToInt16 reads four hex digits as a signed value, so 8000
        ' to FFFF come out negative.
        tempString = Data(64) + Data(65)
        Try : Output1QS200Address.Value = CInt(Convert.ToInt16(tempString, 16)) : Catch ex As Exception : Output1QS200Address.Value = 1 : End Try

        tempString = Data(66) + Data(67)
        ' Outputs 2, 3 and 4 use the pairs Data(66)–Data(67), Data(68)–Data(69) and
        ' Data(70)–Data(71). Any failure sets that address to 1.
        Try : Output2QS200Address.Value = CInt(Convert.ToInt16(tempString, 16)) : Catch ex As Exception : Output2QS200Address.Value = 1 : End Try

        tempString = Data(68) + Data(69)
        Try : Output3QS200Address.Value = CInt(Convert.ToInt16(tempString, 16)) : Catch ex As Exception : Output3QS200Address.Value = 1 : End Try

        tempString = Data(70) + Data(71)
        Try : Output4QS200Address.Value = CInt(Convert.ToInt16(tempString, 16)) : Catch ex As Exception : Output4QS200Address.Value = 1 : End Try

        'Check if DMX Firmware is installed or not on the 01-32v and check the processor box accordingly
        rbMerlin.Visible = False
        ' All three processor buttons are hidden first, so only those the Data(82) case turns back
        ' on stay visible.
        rbQS200.Visible = False
        rbDMX.Visible = False
        ' The visible set follows the bits of this value: 1 shows Merlin, 2 QS200, 4 DMX, and 3, 5
        ' and 6 show the two matching buttons. If the button checked from Data(12) ends up hidden,
        ' the check moves to a visible one. Any other value, 0 and 7 included, shows all three and
        ' keeps the earlier choice. This conversion has no Try, so non-hex text throws.
        Select Case Convert.ToInt16(Data(82), 16)
            Case 1
                rbMerlin.Visible = True
                ' With a single button visible, that button must carry the check; the test only
                ' skips setting a value that is already set.
                If Not rbMerlin.Checked Then rbMerlin.Checked = True
            Case 2
                rbQS200.Visible = True
                If Not rbQS200.Checked Then rbQS200.Checked = True
            Case 3
                rbMerlin.Visible = True
                rbQS200.Visible = True
                ' With Merlin and QS200 shown, a DMX choice moves to QS200. Merlin or QS200, if
                ' already checked, is kept.
                If rbDMX.Checked Then rbQS200.Checked = True
            Case 4
                rbDMX.Visible = True
                If Not rbDMX.Checked Then rbDMX.Checked = True
            Case 5
                rbMerlin.Visible = True
                rbDMX.Visible = True
                ' With Merlin and DMX shown, a QS200 choice moves to DMX. Merlin or DMX, if
                ' already checked, is kept.
                If rbQS200.Checked Then rbDMX.Checked = True
            Case 6
                rbQS200.Visible = True
                rbDMX.Visible = True
                ' With QS200 and DMX shown, a Merlin choice moves to QS200. QS200 or DMX, if
                ' already checked, is kept.
                If rbMerlin.Checked Then rbQS200.Checked = True

            Case Else
                rbMerlin.Visible = True
                rbQS200.Visible = True
                rbDMX.Visible = True
        End Select

        'QS200 operating system data load
        'OP1 min is between = 0x01 = Data(84)
        'OP1 max is between = 0x03 = Data(88)
        'OP2 min is between = 0x02 = Data(85)
        'OP2 max is between = 0x04 = Data(89)
        vsb_MinLevel_OP1.Value = 255 - Convert.ToInt16(Data(84), 16)
        ' Min levels for outputs 1 to 4 come from Data(84) to Data(87), and max levels from
        ' Data(88) to Data(91). Each vertical bar holds 255 minus the byte, so higher levels sit
        ' nearer the top, and the label shows the byte itself. Example: "1A" is 26, giving a bar
        ' value of 229 and a label of 26. These conversions have no Try, so a bad value throws.
        lbl_MinLevel_OP1.Text = CInt(Convert.ToInt16(Data(84), 16))

        vsb_MinLevel_OP2.Value = 255 - Convert.ToInt16(Data(85), 16)
        lbl_MinLevel_OP2.Text = CInt(Convert.ToInt16(Data(85), 16))

        vsb_MinLevel_OP3.Value = 255 - Convert.ToInt16(Data(86), 16)
        lbl_MinLevel_OP3.Text = CInt(Convert.ToInt16(Data(86), 16))

        vsb_MinLevel_OP4.Value = 255 - Convert.ToInt16(Data(87), 16)
        lbl_MinLevel_OP4.Text = CInt(Convert.ToInt16(Data(87), 16))

        ' Max levels use the same inversion: "FF" gives a bar value of 0 and a label of 255, and
        ' "00" gives 255 and 0.
        vsb_MaxLevel_OP1.Value = 255 - Convert.ToInt16(Data(88), 16)
        lbl_MaxLevel_OP1.Text = CInt(Convert.ToInt16(Data(88), 16))

        vsb_MaxLevel_OP2.Value = 255 - Convert.ToInt16(Data(89), 16)
        lbl_MaxLevel_OP2.Text = CInt(Convert.ToInt16(Data(89), 16))

        vsb_MaxLevel_OP3.Value = 255 - Convert.ToInt16(Data(90), 16)
        lbl_MaxLevel_OP3.Text = CInt(Convert.ToInt16(Data(90), 16))

        vsb_MaxLevel_OP4.Value = 255 - Convert.ToInt16(Data(91), 16)
        lbl_MaxLevel_OP4.Text = CInt(Convert.ToInt16(Data(91), 16))

        ' A load that reaches this point leaves chk_ForceMatchChan1 unchecked, whatever state it
        ' was in before.
        chk_ForceMatchChan1.Checked = False

        ' True is the only value returned; failures show up as exceptions from the unguarded
        ' conversions instead.
        Return True
    End Function
End Class
