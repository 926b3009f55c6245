Partial Public Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Builds the memory image from the defaults, not from DisplayMemory. Every byte this routine
    ''' does not set keeps its value from SetFactoryDefaults(False), and only index 5 is carried
    ''' over from the existing DisplayMemory. It returns True whenever it completes; a label that
    ''' will not parse throws instead.
    ''' </summary>
    Public Function GetData() As Boolean
        'THIS ROUTINE COMBINES THE DATA ON THE SCREEM TO THE DISPLAY MEMORY
        'ARRAY, ITS ONLY JOB IS TO SEND VALID DATA TO THE WRITE ROUTINE
        'IT MUST ALWAYS READ THE EXISTING DATA AND ONLY AFFECT DATA ON ITS
        'OWN SPECIFIC SCREEN JOB
        'PLEASE ALWAYS CHECK THE DATA THAT YOU ARE WRITING DIDNT ALREADY
        'HAVE SOMEONE ELSES DATA IN IT

        Dim ErrorFixedData As String()
        Dim ConcatinatedString As String
        Dim TempNumHolder As Int16
        Dim TempNumHolder1 As Int16
        Dim Counter As Int16
        Dim VersionNumber As String

        'RETRIEVE REFERENCE FIXED DATA
        ErrorFixedData = SetFactoryDefaults(False)
        VersionNumber = MisaNor.lblDeviceVersion.Text

        '***************************************************************************
        'PLACE ANALYSIS OF SCREEN DATA HERE

        'ALWAYS USE VARIABLE TEMPNUMHOLDER TO SEND DATA TO THE SCREEN
        'POSITIVE INTEGERS UP TO 255 FOR EACH BYTE / 2 DIGIT HEX FOR EACH BYTE
        '**************************************************************************
        'LABEL NAME     DEC    HEX
        'Output/relays 10-18  00-FF)   Address 04
        'bit0  relay 10               
        'bit1  relay 11               
        'bit2  relay 12               
        'bit3  relay 13               
        'bit4  relay 14               
        'bit5  relay 15               
        'bit6  relay 16               
        'bit7  relay 17               

        'DEVICE EXPANSION          00=Master       address 05
        '                          01=Slave
        '                          02=Aux
        If rb_Master.Checked = True Then
            ' Only master mode looks at this checkbox; any other mode writes "00" to index 4.
            If chk_OutputRelays10_18.Checked = True Then
                ErrorFixedData(4) = "01"                   'latches over on device lost comms
            Else
                ErrorFixedData(4) = "02"                'momentaries over on device lost communication
            End If
        Else
            ErrorFixedData(4) = "00"
        End If

        'DEVICE ADDRESS   address 07            0x00 = Default, 0x01-0x63 (1-99) = Valid Expansions
        If MisaNor.DisplayMemory(5) <> "" Then
            ErrorFixedData(5) = MisaNor.DisplayMemory(5)
        End If

        '************************************************************************
        'LABEL NAME     DEC    HEX
        'Extender mode            address 07
        'radio button selection mutually excusive for all buttons except master/slave/aux

        'LOGIC OUTPUTS
        'MASTER MODE               00=OR            address 08
        '                          01=AND
        If rb_LogicAND.Checked = True Then
            ErrorFixedData(7) = "01"                  'AND if you select the button 
        Else
            ErrorFixedData(7) = "00"                  'default to OR
        End If

        'LOGIC COMPARES    address 09
        'bit0  VirtualSW-1  (comaparitor on virtual switch 1)
        'bit1  VirtualSW-2  (comparitor on virtual switch 2)
        'bit2  switch 1              (comparitor on master switch 1)
        'bit3  switch 2              

        '                           ETC
        'bit13 switch 12 
        'bit14 switch 13
        'bit15 switch 14
        'bit16 switch 15              (comparitor on master switch 15)

        ConcatinatedString = ""
        ' Each later checkbox is prepended, so checkbox 1 ends as the rightmost digit (bit 0) and
        ' checkbox 8 as bit 7. Example: only boxes 1 and 3 checked gives "00000101", then 5, then
        ' "05".
        If chk_LogicCompare_1.Checked = True Then ConcatinatedString = "1"
        If chk_LogicCompare_1.Checked <> True Then ConcatinatedString = "0"
        If chk_LogicCompare_2.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_2.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_3.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_3.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_4.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_4.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_5.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_5.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_6.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_6.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_7.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_7.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_8.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_8.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        ' Eight binary digits give at most 255, so the value fits Int16 and X2 always yields
        ' exactly two hex digits.
        TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
        ConcatinatedString = TempNumHolder.ToString("X2")
        ErrorFixedData(8) = ConcatinatedString

        'LOGIC COMPARES bit0 (=0) vswitch 1 is not important
        ConcatinatedString = ""
        ' Same packing as above: box 9 is bit 0 and box 16 is bit 7 of index 12.
        If chk_LogicCompare_9.Checked = True Then ConcatinatedString = "1"
        If chk_LogicCompare_9.Checked <> True Then ConcatinatedString = "0"
        If chk_LogicCompare_10.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_10.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_11.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_11.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_12.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_12.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_13.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_13.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_14.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_14.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_15.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_15.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicCompare_16.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicCompare_16.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
        ConcatinatedString = TempNumHolder.ToString("X2")
        ErrorFixedData(12) = ConcatinatedString

        'LOGIC SWITCHES bit0 (=0) vswitch 1 is not important
        ConcatinatedString = ""
        ' Box 1 is bit 0 and box 8 is bit 7 of index 16; boxes 9 to 16 fill index 20 the same way.
        If chk_LogicSwitch_1.Checked = True Then ConcatinatedString = "1"
        If chk_LogicSwitch_1.Checked <> True Then ConcatinatedString = "0"
        If chk_LogicSwitch_2.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_2.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_3.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_3.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_4.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_4.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_5.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_5.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_6.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_6.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_7.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_7.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_8.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_8.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
        ConcatinatedString = TempNumHolder.ToString("X2")
        ErrorFixedData(16) = ConcatinatedString

        'LOGIC SWITCHES bit0 (=0) vswitch 1 is not important
        ConcatinatedString = ""
        If chk_LogicSwitch_9.Checked = True Then ConcatinatedString = "1"
        If chk_LogicSwitch_9.Checked <> True Then ConcatinatedString = "0"
        If chk_LogicSwitch_10.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_10.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_11.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_11.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_12.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_12.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_13.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_13.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_14.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_14.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_15.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_15.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        If chk_LogicSwitch_16.Checked = True Then ConcatinatedString = "1" & ConcatinatedString
        If chk_LogicSwitch_16.Checked <> True Then ConcatinatedString = "0" & ConcatinatedString
        TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
        ConcatinatedString = TempNumHolder.ToString("X2")
        ErrorFixedData(20) = ConcatinatedString

        'LOOP THROUGH SWITCHTYPE ARRAY AND SAVE TO FILE
        For Counter = 1 To 8
            'BREAK LOOP FOR OUTPUT ADDRESS
            ConcatinatedString = ""
            ' Four switch types of two bits each fill one byte. Counter 1 covers switches 1 to 4
            ' and Counter 8 covers 29 to 32, written to indices 24 to 31 (0x18 to 0x1F).
            For TempNumHolder1 = 1 To 4
                ' Example: Counter 3 with TempNumHolder1 2 gives 12 + 2 - 4 = 10.
                TempNumHolder = (Counter * 4) + TempNumHolder1 - 4
                ' SwitchType is read at indices 1 to 32 here.
                Dim FilterByte As Int16 = SwitchType(TempNumHolder)
                ' Each SwitchType value must be 0 to 3, because a larger value adds binary digits
                ' and the byte would no longer be two hex digits. Prepending puts the first switch
                ' of the group in bits 0-1. Example: types 2, 2, 2, 2 give "10101010", which is
                ' "AA", the value the defaults hold for 0x18 to 0x1F.
                ConcatinatedString = Convert.ToString(FilterByte, 2).PadLeft(2, "0") & ConcatinatedString
                'SHIFT BITS ONE PLACE AND GET NEXT SWITCHTYPE
            Next
            TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
            ConcatinatedString = TempNumHolder.ToString("X2")
            ErrorFixedData(23 + Counter) = ConcatinatedString
        Next

        'DELAY TIMES
        ErrorFixedData(Convert.ToInt16("20", 16)) = Convert.ToInt16(lbCP1Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("21", 16)) = Convert.ToInt16(lbCP2Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("22", 16)) = Convert.ToInt16(lbCP3Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("23", 16)) = Convert.ToInt16(lbCP4Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("24", 16)) = Convert.ToInt16(lbCP5Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("25", 16)) = Convert.ToInt16(lbCP6Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("26", 16)) = Convert.ToInt16(lbCP7Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("27", 16)) = Convert.ToInt16(lbCP8Back.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("28", 16)) = Convert.ToInt16(lbCP1Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("29", 16)) = Convert.ToInt16(lbCP2Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("2A", 16)) = Convert.ToInt16(lbCP3Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("2B", 16)) = Convert.ToInt16(lbCP4Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("2C", 16)) = Convert.ToInt16(lbCP5Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("2D", 16)) = Convert.ToInt16(lbCP6Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("2E", 16)) = Convert.ToInt16(lbCP7Main.Text).ToString("X2")
        ErrorFixedData(Convert.ToInt16("2F", 16)) = Convert.ToInt16(lbCP8Main.Text).ToString("X2")
        'OUTPUT MATRIX - 32 SWITCHES
        'ASSEMBLE AND SENT THE DATA AT THE SAME TIME
        For Counter = 1 To 32
            ConcatinatedString = ""
            For TempNumHolder1 = 1 To 8
                ' SwitchMatrix is read at rows 1 to 32 and columns 1 to 16.
                If SwitchMatrix(Counter, TempNumHolder1) = True Then
                    ConcatinatedString = "1" & ConcatinatedString
                Else
                    ConcatinatedString = "0" & ConcatinatedString
                End If
            Next
            TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
            ConcatinatedString = TempNumHolder.ToString("X2")
            ErrorFixedData(47 + Counter) = ConcatinatedString
        Next Counter

        'OUTPUT MATRIX - 32 SWITCHES
        'ASSEMBLE AND SENT THE DATA AT THE SAME TIME
        For Counter = 1 To 32
            ConcatinatedString = ""
            For TempNumHolder1 = 1 To 8
                If SwitchMatrix(Counter, TempNumHolder1 + 8) = True Then
                    ConcatinatedString = "1" & ConcatinatedString
                Else
                    ConcatinatedString = "0" & ConcatinatedString
                End If
            Next
            TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
            ConcatinatedString = TempNumHolder.ToString("X2")
            ErrorFixedData(79 + Counter) = ConcatinatedString
        Next Counter

        For Counter = 1 To 2
            ConcatinatedString = ""
            For TempNumHolder1 = 1 To 8
                If VirtualSwitchMatrix(Counter, TempNumHolder1) = True Then
                    ConcatinatedString = "1" & ConcatinatedString
                Else
                    ConcatinatedString = "0" & ConcatinatedString
                End If
            Next
            TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
            ConcatinatedString = TempNumHolder.ToString("X2")
            ' The order is reversed here: virtual switch 1 lands at 114 (0x72) and virtual switch
            ' 2 at 113 (0x71).
            If Counter = 1 Then ErrorFixedData(114) = ConcatinatedString Else ErrorFixedData(113) = ConcatinatedString
        Next Counter

        For Counter = 1 To 2
            ConcatinatedString = ""
            For TempNumHolder1 = 9 To 16
                If VirtualSwitchMatrix(Counter, TempNumHolder1) = True Then
                    ConcatinatedString = "1" & ConcatinatedString
                Else
                    ConcatinatedString = "0" & ConcatinatedString
                End If
            Next
            TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
            ConcatinatedString = TempNumHolder.ToString("X2")
            ' For columns 9 to 16, virtual switch 1 goes to 120 (0x78) and switch 2 to 119 (0x77).
            If Counter = 1 Then ErrorFixedData(120) = ConcatinatedString Else ErrorFixedData(119) = ConcatinatedString

        Next Counter

        'VIRTUAL SWITCH TYPE (ONLY SW1 & 2)
        'ONLY THE FIRST TWO
        ConcatinatedString = ""
        For Counter = 1 To 2
            'BREAK LOOP FOR OUTPUT ADDRESS
            Dim FilterByte As Int16 = VirtalSwitchType(Counter)

            ' Unlike the other packers this appends, so virtual switch 1 takes the higher two
            ' bits. Types 1 and 3 give "0111", then 7, then "07" at index 117 (0x75). Only four
            ' digits are built, so the upper nibble is 0 while each type stays within 0 to 3.
            ConcatinatedString = ConcatinatedString & Convert.ToString(FilterByte, 2).PadLeft(2, "0")
            'SHIFT BITS ONE PLACE AND GET NEXT SWITCHTYPE
        Next
        ConcatinatedString.PadLeft(8, "0")
        TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
        ConcatinatedString = TempNumHolder.ToString("X2")
        ErrorFixedData(117) = ConcatinatedString

        'AUX FUNCTIONS
        'AUX FUNCIONS 'bit4 = VS1 bit5 = vs2 bit6-7 = "tree switch" selection  - mutually exclusive (ie non can be selected)
        If chk_AUX_NO_2.Checked = True Then ConcatinatedString = "1" Else ConcatinatedString = "0"
        If chk_AUX_NO_1.Checked = True Then ConcatinatedString = "1" & ConcatinatedString Else ConcatinatedString = "0" & ConcatinatedString
        ConcatinatedString = ConcatinatedString.PadLeft(4, "0")
        If chk_AUX_Master.Checked = True Then ConcatinatedString = "1" & ConcatinatedString Else ConcatinatedString = "0" & ConcatinatedString
        ConcatinatedString = ConcatinatedString.PadLeft(8, "0")
        TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
        ConcatinatedString = TempNumHolder.ToString("X2")
        ErrorFixedData(118) = ConcatinatedString

        For Counter = 1 To 2
            ConcatinatedString = ""
            For TempNumHolder1 = 1 To 8
                If VirtualSwitchMatrix(Counter, TempNumHolder1 + 8) = True Then
                    ConcatinatedString = "1" & ConcatinatedString
                Else
                    ConcatinatedString = "0" & ConcatinatedString
                End If
            Next
            TempNumHolder = Convert.ToInt16(ConcatinatedString, 2)
            ConcatinatedString = TempNumHolder.ToString("X2")
            If Counter = 1 Then ErrorFixedData(120) = ConcatinatedString Else ErrorFixedData(119) = ConcatinatedString
        Next Counter

        ' The array reference replaces DisplayMemory as a whole, so DisplayMemory then holds
        ' exactly the bytes set above plus the defaults.
        MisaNor.DisplayMemory = ErrorFixedData
        Return True
    End Function

    ''' <summary>
    ''' Builds a new 301-entry array (indices 0 to 300) on each call, so a caller can change the
    ''' result without affecting later calls. When LoadDataToScreen is True, the same array is also
    ''' passed to LoadData.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean) As System.Array
        'THIS ROUTINE IS CALLED TO REFRESH THE SCREEN
        'IT SHOULD LOAD DEFAULT DATA TO THE SCREEN OR IT SHOULD LOAD DATA FROM
        'THE PROJECT MEMORY TO THE SCREEN

        Dim ErrorFixedData(300) As String
        Dim VersionNumber As String
        Dim Counter As Integer

        VersionNumber = MisaNor.lblDeviceVersion.Text


        'CLEAR THE ARRAY
        For Counter = 0 To 300
            ' Slots not given a default below read "FF", including 0x05, 0x06 and everything from
            ' 0x7B to 300.
            ErrorFixedData(Counter) = "FF"
        Next
        'ALL SWITCHES ARE ON MOMENTARY CONTROL
        'SWITCHES CAN ONLY BE USED IN PAIRS (SW1+2, SW3+4 etc)
        '0X00 DEFAULT DEVICE STATUS ON COMMS LOSS
        ErrorFixedData(Convert.ToInt16("00", 16)) = "03"
        '0X01 BAUD 9600, 8 BIT NO PARITY
        ErrorFixedData(Convert.ToInt16("01", 16)) = "30"
        '0X02 MIN REDRAW 16 CHANGES
        ErrorFixedData(Convert.ToInt16("02", 16)) = "33"
        '0X03 VERSION NUMBER 1.00 
        ErrorFixedData(Convert.ToInt16("03", 16)) = "65"
        '0X04 no connection between the GEM Output address and the user entered version number in ini.sys??
        ErrorFixedData(Convert.ToInt16("04", 16)) = "01"

        'THIS IS A BIT MORE DIFFICULT WE USED TO HAVE A PRE-DEFINED ERROR DETECTION/ ASSIGNING SLOTS BASED ON 
        'COMBINATIONS OF FREQUNCY OF COMPONENTS, IDENTICAL BOARDS ETC.
        'BUT AFAIK THE USER SELECTS THE DEVICE VERSION FROM A LIST OF DEVICES SO THERE IS NO GUESS WORK LEFT?????
        ErrorFixedData(Convert.ToInt16("10", 16)) = MisaNor.UnitMemory(Convert.ToInt16("10", 16))


        '0X07 DEVICE EXPANSION
        ErrorFixedData(Convert.ToInt16("07", 16)) = "00"
        '0X08 DEVICE ADDRESS
        ErrorFixedData(Convert.ToInt16("08", 16)) = "00"
        '0X09 !!!!NEEDS TO BE INVERTED - 0=ACTIVE,1=MUTE
        ErrorFixedData(Convert.ToInt16("09", 16)) = "00"
        '0X0A OUPTPUT 9
        ErrorFixedData(Convert.ToInt16("0A", 16)) = "00"
        '0X0B OUPTPUT 10
        ErrorFixedData(Convert.ToInt16("0B", 16)) = "00"
        '0X0C OUPTPUT 11
        ErrorFixedData(Convert.ToInt16("0C", 16)) = "00"
        '0X0D OUPTPUT 12
        ErrorFixedData(Convert.ToInt16("0D", 16)) = "00"
        '0X0E OUPTPUT 13
        ErrorFixedData(Convert.ToInt16("0E", 16)) = "00"
        '0X0F OUPTPUT 14
        ErrorFixedData(Convert.ToInt16("0F", 16)) = "00"
        '0X10 OUPTPUT 15
        ErrorFixedData(Convert.ToInt16("10", 16)) = "00"
        '0X11 OUPTPUT 16
        ErrorFixedData(Convert.ToInt16("11", 16)) = "00"
        '0X12 OUPTPUT 17
        ErrorFixedData(Convert.ToInt16("12", 16)) = "00"
        '0X13 OUPTPUT 18
        ErrorFixedData(Convert.ToInt16("13", 16)) = "00"
        '0X14 
        ErrorFixedData(Convert.ToInt16("14", 16)) = "00"
        '0X15 
        ErrorFixedData(Convert.ToInt16("15", 16)) = "00"
        '0X16 
        ErrorFixedData(Convert.ToInt16("16", 16)) = "00"
        '0X17 
        ErrorFixedData(Convert.ToInt16("17", 16)) = "00"
        '0X18 SW 9
        ErrorFixedData(Convert.ToInt16("18", 16)) = "AA"
        '0X19 SW 10
        ErrorFixedData(Convert.ToInt16("19", 16)) = "AA"
        '0X1A SW 11
        ErrorFixedData(Convert.ToInt16("1A", 16)) = "AA"
        '0X1B SW 12
        ErrorFixedData(Convert.ToInt16("1B", 16)) = "AA"
        '0X1C SW 13
        ErrorFixedData(Convert.ToInt16("1C", 16)) = "AA"
        '0X1D SW 14
        ErrorFixedData(Convert.ToInt16("1D", 16)) = "AA"
        '0X1E SW 15
        ErrorFixedData(Convert.ToInt16("1E", 16)) = "AA"
        '0X1F SW 16
        ErrorFixedData(Convert.ToInt16("1F", 16)) = "AA"
        '0X20 delay trigger 1 back plate
        ErrorFixedData(Convert.ToInt16("20", 16)) = "07"
        '0X21 delay trigger 2 back plate
        ErrorFixedData(Convert.ToInt16("21", 16)) = "07"
        '0X22 delay trigger 3 back plate
        ErrorFixedData(Convert.ToInt16("22", 16)) = "07"
        '0X23 delay trigger 4 back plate
        ErrorFixedData(Convert.ToInt16("23", 16)) = "07"
        '0X24 delay trigger 5 back plate
        ErrorFixedData(Convert.ToInt16("24", 16)) = "07"
        '0X25 delay trigger 6 back plate
        ErrorFixedData(Convert.ToInt16("25", 16)) = "07"
        '0X26 delay trigger 7 back plate
        ErrorFixedData(Convert.ToInt16("26", 16)) = "07"
        '0X27 delay trigger 8 back plate
        ErrorFixedData(Convert.ToInt16("27", 16)) = "07"
        '0X28 DELAY TIME SW1
        ErrorFixedData(Convert.ToInt16("28", 16)) = "07"
        '0X29 DELAY TIME SW2
        ErrorFixedData(Convert.ToInt16("29", 16)) = "07"
        '0X2A DELAY TIME SW3
        ErrorFixedData(Convert.ToInt16("2A", 16)) = "07"
        '0X2B DELAY TIME SW4
        ErrorFixedData(Convert.ToInt16("2B", 16)) = "07"
        '0X2C DELAY TIME SW5
        ErrorFixedData(Convert.ToInt16("2C", 16)) = "07"
        '0X2D DELAY TIME SW6
        ErrorFixedData(Convert.ToInt16("2D", 16)) = "07"
        '0X2E DELAY TIME SW7
        ErrorFixedData(Convert.ToInt16("2E", 16)) = "07"
        '0X2F DELAY TIME SW8
        ErrorFixedData(Convert.ToInt16("2F", 16)) = "07"

        'RELAY MATRIX  0X30   SW1 ON 1-8  OUTPUT MATRIX ROW 1 (32 ROWS * 8 COLLUMNS OF OUTPUTS)
        '0X30
        ErrorFixedData(Convert.ToInt16("30", 16)) = "01"
        '0X31
        ErrorFixedData(Convert.ToInt16("31", 16)) = "02"
        '0X32
        ErrorFixedData(Convert.ToInt16("32", 16)) = "04"
        '0X33
        ErrorFixedData(Convert.ToInt16("33", 16)) = "08"
        '0X34
        ErrorFixedData(Convert.ToInt16("34", 16)) = "10"
        '0X35
        ErrorFixedData(Convert.ToInt16("35", 16)) = "20"
        '0X36
        ErrorFixedData(Convert.ToInt16("36", 16)) = "40"
        '0X37
        ErrorFixedData(Convert.ToInt16("37", 16)) = "80"
        '0X38 SW2
        ErrorFixedData(Convert.ToInt16("38", 16)) = "01"
        '0X39
        ErrorFixedData(Convert.ToInt16("39", 16)) = "02"
        '0X3A
        ErrorFixedData(Convert.ToInt16("3A", 16)) = "04"
        '0X3B
        ErrorFixedData(Convert.ToInt16("3B", 16)) = "08"
        '0X3C
        ErrorFixedData(Convert.ToInt16("3C", 16)) = "10"
        '0X3D
        ErrorFixedData(Convert.ToInt16("3D", 16)) = "20"
        '0X3E
        ErrorFixedData(Convert.ToInt16("3E", 16)) = "40"
        '0X3F
        ErrorFixedData(Convert.ToInt16("3F", 16)) = "80"
        '0X40 SW3
        ErrorFixedData(Convert.ToInt16("40", 16)) = "01"
        '0X41
        ErrorFixedData(Convert.ToInt16("41", 16)) = "02"
        '0X42
        ErrorFixedData(Convert.ToInt16("42", 16)) = "04"
        '0X43
        ErrorFixedData(Convert.ToInt16("43", 16)) = "08"
        '0X44
        ErrorFixedData(Convert.ToInt16("44", 16)) = "10"
        '0X45
        ErrorFixedData(Convert.ToInt16("45", 16)) = "20"
        '0X46
        ErrorFixedData(Convert.ToInt16("46", 16)) = "40"
        '0X47
        ErrorFixedData(Convert.ToInt16("47", 16)) = "80"
        '0X48 SW4
        ErrorFixedData(Convert.ToInt16("48", 16)) = "01"
        '0X49
        ErrorFixedData(Convert.ToInt16("49", 16)) = "02"
        '0X4A
        ErrorFixedData(Convert.ToInt16("4A", 16)) = "04"
        '0X4B
        ErrorFixedData(Convert.ToInt16("4B", 16)) = "08"
        '0X4C
        ErrorFixedData(Convert.ToInt16("4C", 16)) = "10"
        '0X4D
        ErrorFixedData(Convert.ToInt16("4D", 16)) = "20"
        '0X4E
        ErrorFixedData(Convert.ToInt16("4E", 16)) = "40"
        '0X4F
        ErrorFixedData(Convert.ToInt16("4F", 16)) = "80"
        '0X50 SW5
        ErrorFixedData(Convert.ToInt16("50", 16)) = "00"
        '0X51
        ErrorFixedData(Convert.ToInt16("51", 16)) = "00"
        '0X52
        ErrorFixedData(Convert.ToInt16("52", 16)) = "00"
        '0X53
        ErrorFixedData(Convert.ToInt16("53", 16)) = "00"
        '0X54
        ErrorFixedData(Convert.ToInt16("54", 16)) = "00"
        '0X55
        ErrorFixedData(Convert.ToInt16("55", 16)) = "00"
        '0X56
        ErrorFixedData(Convert.ToInt16("56", 16)) = "00"
        '0X57
        ErrorFixedData(Convert.ToInt16("57", 16)) = "00"
        '0X58 SW6
        ErrorFixedData(Convert.ToInt16("58", 16)) = "00"
        '0X59
        ErrorFixedData(Convert.ToInt16("59", 16)) = "00"
        '0X5A
        ErrorFixedData(Convert.ToInt16("5A", 16)) = "00"
        '0X5B
        ErrorFixedData(Convert.ToInt16("5B", 16)) = "00"
        '0X5C
        ErrorFixedData(Convert.ToInt16("5C", 16)) = "00"
        '0X5D
        ErrorFixedData(Convert.ToInt16("5D", 16)) = "00"
        '0X5E
        ErrorFixedData(Convert.ToInt16("5E", 16)) = "00"
        '0X5F
        ErrorFixedData(Convert.ToInt16("5F", 16)) = "00"
        '0X60 SW7
        ErrorFixedData(Convert.ToInt16("60", 16)) = "00"
        '0X61
        ErrorFixedData(Convert.ToInt16("61", 16)) = "00"
        '0X62
        ErrorFixedData(Convert.ToInt16("62", 16)) = "00"
        '0X63
        ErrorFixedData(Convert.ToInt16("63", 16)) = "00"
        '0X64
        ErrorFixedData(Convert.ToInt16("64", 16)) = "00"
        '0X65
        ErrorFixedData(Convert.ToInt16("65", 16)) = "00"
        '0X66
        ErrorFixedData(Convert.ToInt16("66", 16)) = "00"
        '0X67
        ErrorFixedData(Convert.ToInt16("67", 16)) = "00"
        '0X68 SW8
        ErrorFixedData(Convert.ToInt16("68", 16)) = "00"
        '0X69
        ErrorFixedData(Convert.ToInt16("69", 16)) = "00"
        '0X6A
        ErrorFixedData(Convert.ToInt16("6A", 16)) = "00"
        '0X6B
        ErrorFixedData(Convert.ToInt16("6B", 16)) = "00"
        '0X6C
        ErrorFixedData(Convert.ToInt16("6C", 16)) = "00"
        '0X6D
        ErrorFixedData(Convert.ToInt16("6D", 16)) = "00"
        '0X6E
        ErrorFixedData(Convert.ToInt16("6E", 16)) = "00"
        '0X6F
        ErrorFixedData(Convert.ToInt16("6F", 16)) = "00"

        'RELAY TYPE
        '0X70 Relays 9 - 16
        ErrorFixedData(Convert.ToInt16("70", 16)) = "AA"
        '0X71 Relays 17 - 24
        ErrorFixedData(Convert.ToInt16("71", 16)) = "00"
        '0X72 Relays 25 - 32
        ErrorFixedData(Convert.ToInt16("72", 16)) = "00"
        '0X73 Relays 33 - 40
        ErrorFixedData(Convert.ToInt16("73", 16)) = "00"
        '0X74 Relays 41 - 48
        ErrorFixedData(Convert.ToInt16("74", 16)) = "00"
        ' 0X75 k42
        ErrorFixedData(Convert.ToInt16("75", 16)) = "AA"

        ' 0X76 VIRTUAL SWITCH FUNCTION
        ErrorFixedData(Convert.ToInt16("76", 16)) = "03"  '0=2 2=7  Vswitchs Latch; 1=OV, 2=7
        ' 0X77 VIRTUAL SWITCH FUNCTION -  AUX VIRTUAL SWITCH TOGGLE TOGGLE FOR SWITCH 16
        ErrorFixedData(Convert.ToInt16("77", 16)) = "00"
        '0X78 AUTOMATIC 
        ErrorFixedData(Convert.ToInt16("78", 16)) = "00"
        '0X79 AUTOMATIC 
        ErrorFixedData(Convert.ToInt16("79", 16)) = "00"
        '0X7A AUTOMATIC 
        ErrorFixedData(Convert.ToInt16("7A", 16)) = "00"


        'NOW SAVE IS CLEAN IF ITS OK TO LOAD TO THE SCREEN REFRESH THE DATA
        If LoadDataToScreen = True Then
            ' Only the True path passes the array to LoadData; GetData passes False.
            LoadData(ErrorFixedData)
        End If

        'SEND THE FILTERED DATA BACK TO THE CALLING PROGRAM
        SetFactoryDefaults = ErrorFixedData
    End Function

    ''' <summary>
    ''' One handler serves all sixteen scroll bars and refreshes every label, whichever bar moved.
    ''' GetData reads these labels, not the scroll bars, so the labels must stay in step with the
    ''' bars.
    ''' </summary>
    Private Sub hsbCP1Back_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hsbCP1Main.ValueChanged, hsbCP1Back.ValueChanged, hsbCP8Main.ValueChanged, hsbCP8Back.ValueChanged, hsbCP7Main.ValueChanged, hsbCP7Back.ValueChanged, hsbCP6Main.ValueChanged, hsbCP6Back.ValueChanged, hsbCP5Main.ValueChanged, hsbCP5Back.ValueChanged, hsbCP4Main.ValueChanged, hsbCP4Back.ValueChanged, hsbCP3Main.ValueChanged, hsbCP3Back.ValueChanged, hsbCP2Main.ValueChanged, hsbCP2Back.ValueChanged
        lbCP1Back.Text = hsbCP1Back.Value
        lbCP2Back.Text = hsbCP2Back.Value
        lbCP3Back.Text = hsbCP3Back.Value
        lbCP4Back.Text = hsbCP4Back.Value
        lbCP5Back.Text = hsbCP5Back.Value
        lbCP6Back.Text = hsbCP6Back.Value
        lbCP7Back.Text = hsbCP7Back.Value
        lbCP8Back.Text = hsbCP8Back.Value

        lbCP1Main.Text = hsbCP1Main.Value
        lbCP2Main.Text = hsbCP2Main.Value
        lbCP3Main.Text = hsbCP3Main.Value
        lbCP4Main.Text = hsbCP4Main.Value
        lbCP5Main.Text = hsbCP5Main.Value
        lbCP6Main.Text = hsbCP6Main.Value
        lbCP7Main.Text = hsbCP7Main.Value
        lbCP8Main.Text = hsbCP8Main.Value

    End Sub

    ''' <summary>
    ''' Any button whose Name is not "rb_Master" takes the slave path, which disables the master and
    ''' aux groups and both tab pages.
    ''' </summary>
    Private Sub rb_Master_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_Slave.CheckedChanged, rb_Master.CheckedChanged

        Dim tmpRB As RadioButton = CType(sender, RadioButton)

        ' Switching between the two buttons raises CheckedChanged on both. The button being
        ' cleared exits here, so the enable or disable work runs once, for the newly checked
        ' button.
        If tmpRB.Checked = False Then Exit Sub

        If tmpRB.Name = "rb_Master" Then
            gb_Master.Enabled = True
            gb_AUX.Enabled = True
            chk_OutputRelays10_18.Visible = True

            'CYCLE THROUGH THE BESTEST SETTINGS TAB AND FIX ALL THE CONTROLS
            Dim tmpControl As Control
            ' Only the direct children of each tab page are changed; a disabled container also
            ' disables what it holds.
            For Each tmpControl In tpBaclPlateSettings.Controls
                tmpControl.Enabled = True
            Next
            For Each tmpControl In TabPage1.Controls
                tmpControl.Enabled = True
            Next
        Else
            gb_Master.Enabled = False
            gb_AUX.Enabled = False
            chk_OutputRelays10_18.Visible = False

            'CYCLE THROUGH THE BESTEST SETTINGS TAB AND FIX ALL THE CONTROLS
            Dim tmpControl As Control
            For Each tmpControl In tpBaclPlateSettings.Controls
                tmpControl.Enabled = False
            Next
            For Each tmpControl In TabPage1.Controls
                tmpControl.Enabled = False
            Next
        End If


    End Sub
    ''' <summary>
    ''' The relay and switch-type checkboxes exist only after Load, so code that finds them by name
    ''' must run after this.
    ''' </summary>
    Private Sub ControlPannel_03_03e_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Add_RelayCheckBoxes()
        Add_AuxCheckBoxes()
    End Sub

    ''' <summary>
    ''' Builds a 4 by 16 relay grid and a 4 by 4 switch-type grid inside gb_Master.
    ''' </summary>
    Private Sub Add_RelayCheckBoxes()

        ' CheckboxY counts columns within a row and CheckBoxX counts rows.
        Dim CheckboxY As Int16 = 0
        Dim CheckBoxX As Int16 = 1
        Dim LeftSide As Boolean = True

        ' 64 boxes make 4 switch rows of 16 relay columns each.
        For Master048 As Int16 = 1 To 64
            Dim nCheckBox As New CheckBox(), Location As Point, CheckBoxName As String
            nCheckBox.AutoSize = False
            nCheckBox.Size = New Point(15, 15)
            nCheckBox.Checked = False
            nCheckBox.Text = ""
            nCheckBox.Visible = True

            'POSITION THE CHECK BOXES IN THE DESIRED LOCATION
            CheckboxY = CheckboxY + 1
            ' After column 16, the next box starts row CheckBoxX + 1 at column 1.
            If CheckboxY > 16 Then
                CheckboxY = 1
                CheckBoxX += 1
                LeftSide = True
            End If
            ' Columns 9 to 16 are shifted 30 px further right: column 8 sits at X 636 and column 9
            ' at 696.
            If CheckboxY > 8 Then LeftSide = False
            Location = New Point
            If LeftSide = True Then
                Location.X = 396 + (CheckboxY * 30)
            Else
                Location.X = 426 + (CheckboxY * 30)
            End If
            ' Rows sit 20 px apart, starting at Y 51 for row 1.
            Location.Y = 31 + (CheckBoxX * 20)
            nCheckBox.Location = Location

            'NAME THE CHECK BOX FOR LATER RECALL AS NEEDED
            CheckBoxName = "chk_Switch" & CheckBoxX.ToString & "_Relay" & CheckboxY.ToString("d2")
            nCheckBox.Name = CheckBoxName
            AddHandler nCheckBox.CheckedChanged, AddressOf RelayMatrixChange
            Me.gb_Master.Controls.Add(CType(nCheckBox, Control))
        Next Master048


        'SWITCH TYPE HORIZONTAL CHECK BOXES
        CheckboxY = 0
        ' Resets the position so the switch-type grid starts again at row 1, column 1.
        CheckBoxX = 1
        For Master048 As Int16 = 1 To 16

            Dim nCheckBox As New CheckBox(), Location As Point, CheckBoxName As String
            nCheckBox.AutoSize = False
            nCheckBox.Size = New Point(15, 15)
            nCheckBox.Checked = False
            nCheckBox.Text = ""
            nCheckBox.Visible = True

            'POSITION THE CHECK BOXES IN THE DESIRED LOCATION
            CheckboxY = CheckboxY + 1
            ' Each row holds four boxes for one switch, in the order ON, OFF, TOGGLE and FOLLOW,
            ' at X 221 to 311.
            If CheckboxY > 4 Then
                CheckboxY = 1
                CheckBoxX += 1
            End If
            Location = New Point
            Location.X = 191 + (CheckboxY * 30)
            Location.Y = 31 + (CheckBoxX * 20)
            nCheckBox.Location = Location

            'NAME THE CHECK BOX FOR LATER RECALL AS NEEDED

            Select Case CheckboxY
                Case 1
                    CheckBoxName = "chk_ON_" & CheckBoxX.ToString
                Case 2
                    CheckBoxName = "chk_OFF_" & CheckBoxX.ToString
                Case 3
                    CheckBoxName = "chk_TOGGLE_" & CheckBoxX.ToString
                Case Else
                    CheckBoxName = "chk_FOLLOW_" & CheckBoxX.ToString
            End Select

            nCheckBox.Name = CheckBoxName
            AddHandler nCheckBox.CheckedChanged, AddressOf SwitchTypeChange
            Me.gb_Master.Controls.Add(CType(nCheckBox, Control))
        Next Master048

    End Sub

    ''' <summary>
    ''' Same layout and checkbox names as Add_RelayCheckBoxes, but with only two switch rows (32
    ''' relay boxes and 8 switch-type boxes) inside gb_AUX.
    ''' </summary>
    Private Sub Add_AuxCheckBoxes()

        Dim CheckboxY As Int16 = 0
        Dim CheckBoxX As Int16 = 1
        Dim LeftSide As Boolean = True

        For Master048 As Int16 = 1 To 32
            Dim nCheckBox As New CheckBox(), Location As Point, CheckBoxName As String
            nCheckBox.AutoSize = False
            nCheckBox.Size = New Point(15, 15)
            nCheckBox.Checked = False
            nCheckBox.Text = ""
            nCheckBox.Visible = True

            'POSITION THE CHECK BOXES IN THE DESIRED LOCATION
            CheckboxY = CheckboxY + 1
            If CheckboxY > 16 Then
                CheckboxY = 1
                CheckBoxX += 1
                LeftSide = True
            End If
            If CheckboxY > 8 Then LeftSide = False
            Location = New Point
            If LeftSide = True Then
                Location.X = 396 + (CheckboxY * 30)
            Else
                Location.X = 426 + (CheckboxY * 30)
            End If
            Location.Y = 31 + (CheckBoxX * 20)
            nCheckBox.Location = Location

            'NAME THE CHECK BOX FOR LATER RECALL AS NEEDED
            CheckBoxName = "chk_Switch" & CheckBoxX.ToString & "_Relay" & CheckboxY.ToString("d2")
            nCheckBox.Name = CheckBoxName
            AddHandler nCheckBox.CheckedChanged, AddressOf AuxRelayMatrixChange
            Me.gb_AUX.Controls.Add(CType(nCheckBox, Control))
        Next Master048


        'SWITCH TYPE HORIZONTAL CHECK BOXES
        CheckboxY = 0
        CheckBoxX = 1
        For Master048 As Int16 = 1 To 8

            Dim nCheckBox As New CheckBox(), Location As Point, CheckBoxName As String
            nCheckBox.AutoSize = False
            nCheckBox.Size = New Point(15, 15)
            nCheckBox.Checked = False
            nCheckBox.Text = ""
            nCheckBox.Visible = True

            'POSITION THE CHECK BOXES IN THE DESIRED LOCATION
            CheckboxY = CheckboxY + 1
            If CheckboxY > 4 Then
                CheckboxY = 1
                CheckBoxX += 1
            End If
            Location = New Point
            ' Switch-type boxes here sit at X 185 to 275, 36 px further left than in gb_Master.
            Location.X = 155 + (CheckboxY * 30)
            Location.Y = 31 + (CheckBoxX * 20)
            nCheckBox.Location = Location

            'NAME THE CHECK BOX FOR LATER RECALL AS NEEDED

            Select Case CheckboxY
                Case 1
                    CheckBoxName = "chk_ON_" & CheckBoxX.ToString
                Case 2
                    CheckBoxName = "chk_OFF_" & CheckBoxX.ToString
                Case 3
                    CheckBoxName = "chk_TOGGLE_" & CheckBoxX.ToString
                Case Else
                    CheckBoxName = "chk_FOLLOW_" & CheckBoxX.ToString
            End Select

            nCheckBox.Name = CheckBoxName
            AddHandler nCheckBox.CheckedChanged, AddressOf AuxSwitchTypeChange
            Me.gb_AUX.Controls.Add(CType(nCheckBox, Control))
        Next Master048

    End Sub

End Class
