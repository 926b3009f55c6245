' Decodes a configuration block read back from the device, given as an array of two-digit hex byte
' strings, into the control's shared arrays (LogicCompare, LogicMatrix, SwitchType, SwitchMatrix,
' VirtualSwitchMatrix, VirtalSwitchType) and its on-screen controls. Each byte is turned into an
' eight-character binary string, and single bits or bit pairs are copied out by position, normally
' with the lowest bit going to the lowest column number. Only row 1 of the two logic tables is
' copied to checkboxes here; the other rows and the switch arrays are only filled in.
' MisaNor.bolNoUpdate stays True for the whole decode and is cleared before the last step, so the
' final plate selection runs with updates accepted again.
Option Strict Off
Option Explicit On

Partial Public Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl
	
	''' <summary>
	''' Reads fixed positions of Data up to index 120, so the array needs at least 121 elements. A
	''' shorter array raises IndexOutOfRangeException, and a non-hex element raises FormatException
	''' from Convert. Either exception stops the method part-way, with MisaNor.bolNoUpdate still
	''' True and the earlier arrays and controls already overwritten.
	''' </summary>
	Function LoadData(ByVal Data() As String) As Boolean
        ' Declared As Array rather than Char(), so indexing it, as in arrData(7), is late-bound
        ' and depends on Option Strict Off.
        Dim arrData As Array
        Dim SearchIndex As Short
        Dim strHexData As String
        Dim strBinData As String
        Dim intDecData As Short
        Dim strReturnChar As String
        Dim intCommand As Short
        ' Holds a Short index into SwitchType or VirtalSwitchType, not text.
        Dim strControlled As Short
        Dim strTestStatus As String

        ' Two-character slice of a binary string, parsed in base 2 into a switch type from 0 to 3.
        Dim strControllingRange As String

        'Tell system that config is not changed but data is just loaded into the screen
        MisaNor.bolNoUpdate = True

        'Assign QS-3 Status
        strTestStatus = Data(0) + Data(1) + Data(2) + Data(3)

        ' Byte 4 selects the role. "00" means slave, "01" means master with chk_OutputRelays10_18
        ' ticked, and any other value, for example "02", means master with that box visible but
        ' unticked. The test is on the exact string, so "0" or "1" falls into the last branch.
        If Data(4) = "00" Then
            rb_Slave.Checked = True
            Master_NotSlave = False

            ' A slave never shows the relays 10-18 option, so the box is cleared as well as
            ' hidden, and no tick from an earlier load survives.
            chk_OutputRelays10_18.Visible = False
            chk_OutputRelays10_18.Checked = False
        ElseIf Data(4) = "01" Then
            rb_Master.Checked = True
            Master_NotSlave = True

            chk_OutputRelays10_18.Visible = True
            chk_OutputRelays10_18.Checked = True
        Else
            rb_Master.Checked = True
            Master_NotSlave = True

            chk_OutputRelays10_18.Visible = True
            chk_OutputRelays10_18.Checked = False
        End If

        ' Only the exact string "01" selects AND; every other value, including "00", selects OR.
        ' This method does not read Data(5) and Data(6).
        If Data(7) = "01" Then
            LogicAND(1) = True
            rb_LogicAND.Checked = True
        Else
            LogicAND(1) = False
            rb_LogicOR.Checked = True
        End If

        ' Each pass i fills one row of both tables. Data(7+i) and Data(11+i) give LogicCompare(i,
        ' 1-8) and (i, 9-16), and Data(15+i) and Data(19+i) give LogicMatrix(i, 1-8) and (i,
        ' 9-16). For i = 1 to 4 this covers Data(8) through Data(23).
        For SearchIndex = 1 To 4
            'Read Back the logic Compare table
            strHexData = Data(SearchIndex + 7)
            ' The bit positions below assume each element is one byte, a value from 0 to 255,
            ' which fits in a Short.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            ' Padding to eight digits puts each bit at a known position. For example, "05" gives
            ' 5, then "101", then "00000101". The string is most significant bit first, so
            ' character 7 is bit 0.
            strBinData = strBinData.PadLeft(8, "0")

            arrData = strBinData.ToCharArray()

            ' Bit 0 (character 7) goes to column 1 and bit 7 (character 0) to column 8. With
            ' "00000101", columns 1 and 3 become True and the other six become False.
            If arrData(7) = "1" Then
                LogicCompare(SearchIndex, 1) = True
            Else
                LogicCompare(SearchIndex, 1) = False
            End If
            If arrData(6) = "1" Then
                LogicCompare(SearchIndex, 2) = True
            Else
                LogicCompare(SearchIndex, 2) = False
            End If
            If arrData(5) = "1" Then
                LogicCompare(SearchIndex, 3) = True
            Else
                LogicCompare(SearchIndex, 3) = False
            End If
            If arrData(4) = "1" Then
                LogicCompare(SearchIndex, 4) = True
            Else
                LogicCompare(SearchIndex, 4) = False
            End If
            If arrData(3) = "1" Then
                LogicCompare(SearchIndex, 5) = True
            Else
                LogicCompare(SearchIndex, 5) = False
            End If
            If arrData(2) = "1" Then
                LogicCompare(SearchIndex, 6) = True
            Else
                LogicCompare(SearchIndex, 6) = False
            End If
            If arrData(1) = "1" Then
                LogicCompare(SearchIndex, 7) = True
            Else
                LogicCompare(SearchIndex, 7) = False
            End If
            If arrData(0) = "1" Then
                LogicCompare(SearchIndex, 8) = True
            Else
                LogicCompare(SearchIndex, 8) = False
            End If


            ' The row's second byte uses the same bit order shifted by 8: bit 0 of Data(11+i) sets
            ' column 9 and bit 7 sets column 16.
            strHexData = Data(SearchIndex + 11)
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")
            arrData = strBinData.ToCharArray()

            If arrData(7) = "1" Then
                LogicCompare(SearchIndex, 9) = True
            Else
                LogicCompare(SearchIndex, 9) = False
            End If
            If arrData(6) = "1" Then
                LogicCompare(SearchIndex, 10) = True
            Else
                LogicCompare(SearchIndex, 10) = False
            End If
            If arrData(5) = "1" Then
                LogicCompare(SearchIndex, 11) = True
            Else
                LogicCompare(SearchIndex, 11) = False
            End If
            If arrData(4) = "1" Then
                LogicCompare(SearchIndex, 12) = True
            Else
                LogicCompare(SearchIndex, 12) = False
            End If
            If arrData(3) = "1" Then
                LogicCompare(SearchIndex, 13) = True
            Else
                LogicCompare(SearchIndex, 13) = False
            End If
            If arrData(2) = "1" Then
                LogicCompare(SearchIndex, 14) = True
            Else
                LogicCompare(SearchIndex, 14) = False
            End If
            If arrData(1) = "1" Then
                LogicCompare(SearchIndex, 15) = True
            Else
                LogicCompare(SearchIndex, 15) = False
            End If
            If arrData(0) = "1" Then
                LogicCompare(SearchIndex, 16) = True
            Else
                LogicCompare(SearchIndex, 16) = False
            End If


            'Read Back the logics matrix between the inputs and their output applications

            strHexData = Data(SearchIndex + 15)
            ' LogicMatrix uses the same layout as LogicCompare: bits 0-7 of Data(15+i) set columns
            ' 1-8.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")
            arrData = strBinData.ToCharArray()

            If arrData(7) = "1" Then
                LogicMatrix(SearchIndex, 1) = True
            Else
                LogicMatrix(SearchIndex, 1) = False
            End If
            If arrData(6) = "1" Then
                LogicMatrix(SearchIndex, 2) = True
            Else
                LogicMatrix(SearchIndex, 2) = False
            End If
            If arrData(5) = "1" Then
                LogicMatrix(SearchIndex, 3) = True
            Else
                LogicMatrix(SearchIndex, 3) = False
            End If
            If arrData(4) = "1" Then
                LogicMatrix(SearchIndex, 4) = True
            Else
                LogicMatrix(SearchIndex, 4) = False
            End If
            If arrData(3) = "1" Then
                LogicMatrix(SearchIndex, 5) = True
            Else
                LogicMatrix(SearchIndex, 5) = False
            End If
            If arrData(2) = "1" Then
                LogicMatrix(SearchIndex, 6) = True
            Else
                LogicMatrix(SearchIndex, 6) = False
            End If
            If arrData(1) = "1" Then
                LogicMatrix(SearchIndex, 7) = True
            Else
                LogicMatrix(SearchIndex, 7) = False
            End If
            If arrData(0) = "1" Then
                LogicMatrix(SearchIndex, 8) = True
            Else
                LogicMatrix(SearchIndex, 8) = False
            End If

            'Read Back 9-16

            strHexData = Data(SearchIndex + 19)
            ' Bits 0-7 of Data(19+i) set LogicMatrix columns 9-16. For i = 4 this is Data(23), the
            ' last byte of the logic block.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")
            arrData = strBinData.ToCharArray()

            If arrData(7) = "1" Then
                LogicMatrix(SearchIndex, 9) = True
            Else
                LogicMatrix(SearchIndex, 9) = False
            End If
            If arrData(6) = "1" Then
                LogicMatrix(SearchIndex, 10) = True
            Else
                LogicMatrix(SearchIndex, 10) = False
            End If
            If arrData(5) = "1" Then
                LogicMatrix(SearchIndex, 11) = True
            Else
                LogicMatrix(SearchIndex, 11) = False
            End If
            If arrData(4) = "1" Then
                LogicMatrix(SearchIndex, 12) = True
            Else
                LogicMatrix(SearchIndex, 12) = False
            End If
            If arrData(3) = "1" Then
                LogicMatrix(SearchIndex, 13) = True
            Else
                LogicMatrix(SearchIndex, 13) = False
            End If
            If arrData(2) = "1" Then
                LogicMatrix(SearchIndex, 14) = True
            Else
                LogicMatrix(SearchIndex, 14) = False
            End If
            If arrData(1) = "1" Then
                LogicMatrix(SearchIndex, 15) = True
            Else
                LogicMatrix(SearchIndex, 15) = False
            End If
            If arrData(0) = "1" Then
                LogicMatrix(SearchIndex, 16) = True
            Else
                LogicMatrix(SearchIndex, 16) = False
            End If
        Next

        ' Only row 1 of LogicCompare is copied to the sixteen checkboxes; this method stores rows
        ' 2-4 but does not show them. Each box takes the array value even when it is False, so no
        ' tick from a previous load survives.
        If LogicCompare(1, 1) = True Then
            chk_LogicCompare_1.Checked = True
        Else
            chk_LogicCompare_1.Checked = False
        End If
        If LogicCompare(1, 2) = True Then
            chk_LogicCompare_2.Checked = True
        Else
            chk_LogicCompare_2.Checked = False
        End If
        If LogicCompare(1, 3) = True Then
            chk_LogicCompare_3.Checked = True
        Else
            chk_LogicCompare_3.Checked = False
        End If
        If LogicCompare(1, 4) = True Then
            chk_LogicCompare_4.Checked = True
        Else
            chk_LogicCompare_4.Checked = False
        End If
        If LogicCompare(1, 5) = True Then
            chk_LogicCompare_5.Checked = True
        Else
            chk_LogicCompare_5.Checked = False
        End If
        If LogicCompare(1, 6) = True Then
            chk_LogicCompare_6.Checked = True
        Else
            chk_LogicCompare_6.Checked = False
        End If
        If LogicCompare(1, 7) = True Then
            chk_LogicCompare_7.Checked = True
        Else
            chk_LogicCompare_7.Checked = False
        End If
        If LogicCompare(1, 8) = True Then
            chk_LogicCompare_8.Checked = True
        Else
            chk_LogicCompare_8.Checked = False
        End If
        If LogicCompare(1, 9) = True Then
            chk_LogicCompare_9.Checked = True
        Else
            chk_LogicCompare_9.Checked = False
        End If
        If LogicCompare(1, 10) = True Then
            chk_LogicCompare_10.Checked = True
        Else
            chk_LogicCompare_10.Checked = False
        End If
        If LogicCompare(1, 11) = True Then
            chk_LogicCompare_11.Checked = True
        Else
            chk_LogicCompare_11.Checked = False
        End If
        If LogicCompare(1, 12) = True Then
            chk_LogicCompare_12.Checked = True
        Else
            chk_LogicCompare_12.Checked = False
        End If
        If LogicCompare(1, 13) = True Then
            chk_LogicCompare_13.Checked = True
        Else
            chk_LogicCompare_13.Checked = False
        End If
        If LogicCompare(1, 14) = True Then
            chk_LogicCompare_14.Checked = True
        Else
            chk_LogicCompare_14.Checked = False
        End If
        If LogicCompare(1, 15) = True Then
            chk_LogicCompare_15.Checked = True
        Else
            chk_LogicCompare_15.Checked = False
        End If
        If LogicCompare(1, 16) = True Then
            chk_LogicCompare_16.Checked = True
        Else
            chk_LogicCompare_16.Checked = False
        End If

        'Load Logic Switches
        If LogicMatrix(1, 1) = True Then
            ' Row 1 of LogicMatrix feeds chk_LogicSwitch_1 to _16 in column order, set both ways
            ' like the compare boxes above.
            chk_LogicSwitch_1.Checked = True
        Else
            chk_LogicSwitch_1.Checked = False
        End If
        If LogicMatrix(1, 2) = True Then
            chk_LogicSwitch_2.Checked = True
        Else
            chk_LogicSwitch_2.Checked = False
        End If
        If LogicMatrix(1, 3) = True Then
            chk_LogicSwitch_3.Checked = True
        Else
            chk_LogicSwitch_3.Checked = False
        End If
        If LogicMatrix(1, 4) = True Then
            chk_LogicSwitch_4.Checked = True
        Else
            chk_LogicSwitch_4.Checked = False
        End If
        If LogicMatrix(1, 5) = True Then
            chk_LogicSwitch_5.Checked = True
        Else
            chk_LogicSwitch_5.Checked = False
        End If
        If LogicMatrix(1, 6) = True Then
            chk_LogicSwitch_6.Checked = True
        Else
            chk_LogicSwitch_6.Checked = False
        End If
        If LogicMatrix(1, 7) = True Then
            chk_LogicSwitch_7.Checked = True
        Else
            chk_LogicSwitch_7.Checked = False
        End If
        If LogicMatrix(1, 8) = True Then
            chk_LogicSwitch_8.Checked = True
        Else
            chk_LogicSwitch_8.Checked = False
        End If
        If LogicMatrix(1, 9) = True Then
            chk_LogicSwitch_9.Checked = True
        Else
            chk_LogicSwitch_9.Checked = False
        End If
        If LogicMatrix(1, 10) = True Then
            chk_LogicSwitch_10.Checked = True
        Else
            chk_LogicSwitch_10.Checked = False
        End If
        If LogicMatrix(1, 11) = True Then
            chk_LogicSwitch_11.Checked = True
        Else
            chk_LogicSwitch_11.Checked = False
        End If
        If LogicMatrix(1, 12) = True Then
            chk_LogicSwitch_12.Checked = True
        Else
            chk_LogicSwitch_12.Checked = False
        End If
        If LogicMatrix(1, 13) = True Then
            chk_LogicSwitch_13.Checked = True
        Else
            chk_LogicSwitch_13.Checked = False
        End If
        If LogicMatrix(1, 14) = True Then
            chk_LogicSwitch_14.Checked = True
        Else
            chk_LogicSwitch_14.Checked = False
        End If
        If LogicMatrix(1, 15) = True Then
            chk_LogicSwitch_15.Checked = True
        Else
            chk_LogicSwitch_15.Checked = False
        End If
        If LogicMatrix(1, 16) = True Then
            chk_LogicSwitch_16.Checked = True
        Else
            chk_LogicSwitch_16.Checked = False
        End If

        ' Data(24) through Data(31) each pack four 2-bit switch types, which gives SwitchType(1)
        ' to SwitchType(32).
        For SearchIndex = 1 To 8
            'Read Back Assignment of switch relays to switch type
            strHexData = Data(SearchIndex + 23)
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")

            For intCommand = 1 To 4
                ' Byte i covers types 4i-3 to 4i. For example, i = 2 with command 3 gives 2*4-4+3
                ' = 7.
                strControlled = (SearchIndex * 4) - 4 + intCommand
                ' Command 1 takes characters 6-7 (the low two bits) and command 4 takes characters
                ' 0-1 (the top two bits). With "E4" = "11100100", commands 1 to 4 read "00", "01",
                ' "10" and "11", so the four types become 0, 1, 2 and 3.
                strControllingRange = strBinData.Substring(8 - intCommand * 2, 2)

                ' The pair is parsed in base 2, so each stored type falls in the range 0 to 3.
                SwitchType(strControlled) = Convert.ToInt16(strControllingRange, 2)
            Next
        Next
        'Read Back Channel Depth
        hsbCP1Back.Value = Convert.ToInt16(Data(Convert.ToInt16("20", 16)), 16)
        ' The depth and control bytes sit at fixed hex positions. &H20-&H27 (32-39) feed the eight
        ' Back scrollbars and &H28-&H2F (40-47) feed the eight Main ones. Each parsed value goes
        ' straight to Value, so a value outside a scrollbar's Minimum to Maximum raises
        ' ArgumentOutOfRangeException.
        hsbCP2Back.Value = Convert.ToInt16(Data(Convert.ToInt16("21", 16)), 16)
        hsbCP3Back.Value = Convert.ToInt16(Data(Convert.ToInt16("22", 16)), 16)
        hsbCP4Back.Value = Convert.ToInt16(Data(Convert.ToInt16("23", 16)), 16)
        hsbCP5Back.Value = Convert.ToInt16(Data(Convert.ToInt16("24", 16)), 16)
        hsbCP6Back.Value = Convert.ToInt16(Data(Convert.ToInt16("25", 16)), 16)
        hsbCP7Back.Value = Convert.ToInt16(Data(Convert.ToInt16("26", 16)), 16)
        hsbCP8Back.Value = Convert.ToInt16(Data(Convert.ToInt16("27", 16)), 16)

        'Read Back Channel Control
        hsbCP1Main.Value = Convert.ToInt16(Data(Convert.ToInt16("28", 16)), 16)
        hsbCP2Main.Value = Convert.ToInt16(Data(Convert.ToInt16("29", 16)), 16)
        hsbCP3Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2A", 16)), 16)
        hsbCP4Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2B", 16)), 16)
        hsbCP5Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2C", 16)), 16)
        hsbCP6Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2D", 16)), 16)
        hsbCP7Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2E", 16)), 16)
        hsbCP8Main.Value = Convert.ToInt16(Data(Convert.ToInt16("2F", 16)), 16)

        'Read Back Switch Matrix
        For SearchIndex = 1 To 32
            'For back 1-8
            strHexData = Data(SearchIndex + 47)
            ' This fills rows 1-32 of SwitchMatrix: Data(47+i), that is Data(48) to Data(79),
            ' gives columns 1-8.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")

            For intCommand = 1 To 8
                ' Character 8 - n is bit n-1, so command 1 reads the lowest bit and command 8 the
                ' highest. For example, "00000011" sets columns 1 and 2 only.
                strReturnChar = strBinData.Substring(8 - intCommand, 1)
                If strReturnChar = "1" Then
                    SwitchMatrix(SearchIndex, intCommand) = True
                Else
                    SwitchMatrix(SearchIndex, intCommand) = False
                End If
            Next

            'For back 9-16
            strHexData = Data(SearchIndex + 79)
            ' Data(79+i), that is Data(80) to Data(111), gives columns 9-16 with the same bit
            ' order.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")

            For intCommand = 1 To 8
                strReturnChar = strBinData.Substring(8 - intCommand, 1)
                If strReturnChar = "1" Then
                    SwitchMatrix(SearchIndex, intCommand + 8) = True
                Else
                    SwitchMatrix(SearchIndex, intCommand + 8) = False
                End If
            Next
        Next
        'Read back Virtual switch matrix for back 1 and back 2

        For SearchIndex = 1 To 2
            'For back 1-8
            strHexData = Data(SearchIndex + 112)
            ' Data(113) and Data(114) hold columns 1-8 of the two virtual rows.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")

            For intCommand = 1 To 8
                strReturnChar = strBinData.Substring(8 - intCommand, 1)
                If strReturnChar = "1" Then
                    ' The rows are swapped here: the first byte (SearchIndex 1) fills
                    ' VirtualSwitchMatrix row 2, and the second byte fills row 1.
                    If SearchIndex = 1 Then
                        VirtualSwitchMatrix(2, intCommand) = True
                    Else
                        VirtualSwitchMatrix(1, intCommand) = True
                    End If
                Else
                    If SearchIndex = 1 Then
                        VirtualSwitchMatrix(2, intCommand) = False
                    Else
                        VirtualSwitchMatrix(1, intCommand) = False
                    End If
                End If
            Next

            'For back 9-16
            strHexData = Data(SearchIndex + 118)
            ' Data(119) and Data(120) hold columns 9-16 with the same row swap. Data(120) is the
            ' highest index this method reads.
            intDecData = Convert.ToInt16(strHexData, 16)
            strBinData = Convert.ToString(intDecData, 2)
            strBinData = strBinData.PadLeft(8, "0")

            For intCommand = 1 To 8
                strReturnChar = strBinData.Substring(8 - intCommand, 1)
                If strReturnChar = "1" Then
                    If SearchIndex = 1 Then
                        VirtualSwitchMatrix(2, intCommand + 8) = True
                    Else
                        VirtualSwitchMatrix(1, intCommand + 8) = True
                    End If
                Else
                    If SearchIndex = 1 Then
                        VirtualSwitchMatrix(2, intCommand + 8) = False
                    Else
                        VirtualSwitchMatrix(1, intCommand + 8) = False
                    End If
                End If
            Next
        Next

        ' Data(117) lies between the two pairs of virtual matrix bytes and packs the two virtual
        ' switch types as 2-bit fields.
        strHexData = Data(117)
        intDecData = Convert.ToInt16(strHexData, 16)
        strBinData = Convert.ToString(intDecData, 2)
        strBinData = strBinData.PadLeft(8, "0")

        strControlled = 2

        ' Characters 4-5 are bits 3 and 2. For example, "09" = "00001001" gives "10" = 2 for
        ' VirtalSwitchType(2).
        strControllingRange = strBinData.Substring(4, 2)
        VirtalSwitchType(strControlled) = Convert.ToInt16(strControllingRange, 2)

        strControlled = 1

        ' Characters 6-7 are the low bits 1 and 0. With "09" they read "01", so
        ' VirtalSwitchType(1) becomes 1.
        strControllingRange = strBinData.Substring(6, 2)
        VirtalSwitchType(strControlled) = Convert.ToInt16(strControllingRange, 2)

        'Read Back AUX Relay type
        '0 is NC and 1 is NO
        strHexData = Data(118)
        ' Data(118) carries the AUX relay contact bits and the AUX master bit.
        intDecData = Convert.ToInt16(strHexData, 16)
        strBinData = Convert.ToString(intDecData, 2)
        strBinData = strBinData.PadLeft(8, "0")

        ' Character 6 is bit 1 and sets relay 1. The substring is compared with the number 1,
        ' which Option Strict Off allows by converting "0" or "1" to a number. The NO and NC boxes
        ' are always set opposite to each other.
        If strBinData.Substring(6, 1) = 1 Then
            chk_AUX_NO_1.Checked = True
            chk_AUX_NC_1.Checked = False
        Else
            chk_AUX_NC_1.Checked = True
            chk_AUX_NO_1.Checked = False
        End If

        ' Bit 0 (character 7) sets relay 2, so relay 2 uses a lower bit than relay 1.
        If strBinData.Substring(7, 1) = 1 Then
            chk_AUX_NO_2.Checked = True
            chk_AUX_NC_2.Checked = False
        Else
            chk_AUX_NC_2.Checked = True
            chk_AUX_NO_2.Checked = False
        End If

        ' Character 3 is bit 4. For example, &H10 = "00010000" ticks chk_AUX_Master and leaves
        ' both relays at NC.
        If strBinData.Substring(3, 1) = 1 Then
            chk_AUX_Master.Checked = True
        Else
            chk_AUX_Master.Checked = False
        End If

        'Tell system to accept change to the configuration
        MisaNor.bolNoUpdate = False

        'Force Plate Master to display first
        rb_Plate1.Checked = False
        ' Setting False then True changes Checked even when plate 1 was already selected, so its
        ' CheckedChanged event is always raised. This happens after bolNoUpdate has been cleared.
        rb_Plate1.Checked = True

        ' This line is reached only when every step has succeeded; a failure shows up as an
        ' exception, never as False.
        Return True
    End Function
End Class
