' Builds a 301-entry page of two-character hex strings for a relay unit, either from fixed factory
' values or from the current state of this control's inputs. SetFactoryDefaults fills the page
' with constants and passes it to LoadData, while Getdata reads the tick boxes, scrollbars,
' numeric boxes and radio buttons, encodes each into its slot, and stores the page in
' My.Forms.MisaNor.DisplayMemory. Both methods first fill every slot with "FF" and then use the
' same index layout: a header at 0-3, a mode at 5, relay settings at 16-94, DMX addresses at
' 95-110 and "AA" at 112. Index 74 is copied from MisaNor.UnitMemory(80) in both methods rather
' than being set from this control.
Partial Public Class ControlPannel_02_07a
    Inherits System.Windows.Forms.UserControl

#Region "Local Vars"

#End Region


    ''' <summary>
    ''' Caches the first four tab pages by position, so reordering the pages in TabBox changes which
    ''' page each TabStore field holds.
    ''' </summary>
    Private Sub ControlPannel_02_07a_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabStore_Address = TabBox.TabPages.Item(0)
        TabStore_LossOfData = TabBox.TabPages.Item(1)
        TabStore_RelaySwitchingLevels = TabBox.TabPages.Item(2)
        TabStore_CurtainControl = TabBox.TabPages.Item(3)
    End Sub

#Region "Set Default Control"

    ''' <summary>
    ''' Builds the factory page and hands it to LoadData instead of setting controls directly, so
    ''' the encodings used here must be ones LoadData accepts.
    ''' </summary>
    Public Overloads Sub SetFactoryDefaults()
        ' VB array bounds are inclusive, so this holds 301 entries, indexed 0 to 300.
        Dim IO_02_07a_FactoryDefaults(300) As String
        Dim LoopCounter As Integer

        ' Every slot not set below keeps "FF", including 4, 6 to 15, 111 and 113 to 300.
        For LoopCounter = 0 To 300
            IO_02_07a_FactoryDefaults(LoopCounter) = "FF"
        Next
        ' Header bytes 0 to 3 are the same four values that Getdata writes.
        IO_02_07a_FactoryDefaults(0) = "02"
        IO_02_07a_FactoryDefaults(1) = "30"
        IO_02_07a_FactoryDefaults(2) = "37"
        IO_02_07a_FactoryDefaults(3) = "61"
        ' Mode "00" is the value Getdata writes when rbSwitching is checked; it writes "01" for
        ' dimming and "02" for DMX.
        IO_02_07a_FactoryDefaults(5) = "00"
        ' Slots 16 to 31 hold eight address and bank pairs. The even slot is the address and the
        ' odd slot is the bank. Every default address is "01", which Getdata would produce from a
        ' bank address value of 0 because it adds 1. The banks run from "01" to "08".
        IO_02_07a_FactoryDefaults(16) = "01"
        IO_02_07a_FactoryDefaults(17) = "01"
        IO_02_07a_FactoryDefaults(18) = "01"
        IO_02_07a_FactoryDefaults(19) = "02"
        IO_02_07a_FactoryDefaults(20) = "01"
        IO_02_07a_FactoryDefaults(21) = "03"
        IO_02_07a_FactoryDefaults(22) = "01"
        IO_02_07a_FactoryDefaults(23) = "04"
        IO_02_07a_FactoryDefaults(24) = "01"
        IO_02_07a_FactoryDefaults(25) = "05"
        IO_02_07a_FactoryDefaults(26) = "01"
        IO_02_07a_FactoryDefaults(27) = "06"
        IO_02_07a_FactoryDefaults(28) = "01"
        IO_02_07a_FactoryDefaults(29) = "07"
        IO_02_07a_FactoryDefaults(30) = "01"
        IO_02_07a_FactoryDefaults(31) = "08"
        'Relay 01 to 08 Startup Time
        IO_02_07a_FactoryDefaults(32) = "01"
        ' Startup times for relays 1 to 8 are hex "01".
        IO_02_07a_FactoryDefaults(33) = "01"
        IO_02_07a_FactoryDefaults(34) = "01"
        IO_02_07a_FactoryDefaults(35) = "01"
        IO_02_07a_FactoryDefaults(36) = "01"
        IO_02_07a_FactoryDefaults(37) = "01"
        IO_02_07a_FactoryDefaults(38) = "01"
        IO_02_07a_FactoryDefaults(39) = "01"
        'Relay 01 to 08 Running Time
        IO_02_07a_FactoryDefaults(40) = "3C"
        ' Running times are hex "3C", which is 60 decimal.
        IO_02_07a_FactoryDefaults(41) = "3C"
        IO_02_07a_FactoryDefaults(42) = "3C"
        IO_02_07a_FactoryDefaults(43) = "3C"
        IO_02_07a_FactoryDefaults(44) = "3C"
        IO_02_07a_FactoryDefaults(45) = "3C"
        IO_02_07a_FactoryDefaults(46) = "3C"
        IO_02_07a_FactoryDefaults(47) = "3C"
        'StartupRunning Status
        IO_02_07a_FactoryDefaults(48) = "00"
        ' Each mode slot is two digits: the startup state first, then the running state. "00"
        ' means both are in the nothing state in Getdata's encoding.
        IO_02_07a_FactoryDefaults(49) = "00"
        IO_02_07a_FactoryDefaults(50) = "00"
        IO_02_07a_FactoryDefaults(51) = "00"
        IO_02_07a_FactoryDefaults(52) = "00"
        IO_02_07a_FactoryDefaults(53) = "00"
        IO_02_07a_FactoryDefaults(54) = "00"
        IO_02_07a_FactoryDefaults(55) = "00"
        'Relay Switching Levels
        IO_02_07a_FactoryDefaults(56) = "FF"    'Default FF for not curtain control
        ' Slot 57 is the fixed "08" that Getdata also always writes.
        IO_02_07a_FactoryDefaults(57) = "08"
        ' Switching levels are stored as already-scaled byte values. Slots 58 to 65 hold the on
        ' level and 66 to 73 the off level. Getdata produces these by multiplying the scrollbar
        ' value by 2.55.
        IO_02_07a_FactoryDefaults(58) = "05"    'Relay 01 level on
        IO_02_07a_FactoryDefaults(59) = "05"    'Relay 02 level on
        IO_02_07a_FactoryDefaults(60) = "05"    'Relay 03 level on
        IO_02_07a_FactoryDefaults(61) = "05"    'Relay 04 level on
        IO_02_07a_FactoryDefaults(62) = "05"    'Relay 05 level on
        IO_02_07a_FactoryDefaults(63) = "05"    'Relay 06 level on
        IO_02_07a_FactoryDefaults(64) = "05"    'Relay 07 level on
        IO_02_07a_FactoryDefaults(65) = "05"    'Relay 08 level on
        IO_02_07a_FactoryDefaults(66) = "05"    'Relay 01 level off
        IO_02_07a_FactoryDefaults(67) = "05"    'Relay 02 level off
        IO_02_07a_FactoryDefaults(68) = "05"    'Relay 03 level off
        IO_02_07a_FactoryDefaults(69) = "05"    'Relay 04 level off
        IO_02_07a_FactoryDefaults(70) = "05"    'Relay 05 level off
        IO_02_07a_FactoryDefaults(71) = "05"    'Relay 06 level off
        IO_02_07a_FactoryDefaults(72) = "05"    'Relay 07 level off
        IO_02_07a_FactoryDefaults(73) = "05"    'Relay 08 level off
        'Dimming Address
        IO_02_07a_FactoryDefaults(74) = My.Forms.MisaNor.UnitMemory(80)
        ' Dimming addresses for relays 1 to 8 are written here as single characters "1" to "8",
        ' whereas Getdata writes two hex digits, for example "01".
        IO_02_07a_FactoryDefaults(75) = "1"
        IO_02_07a_FactoryDefaults(76) = "2"
        IO_02_07a_FactoryDefaults(77) = "3"
        IO_02_07a_FactoryDefaults(78) = "4"
        IO_02_07a_FactoryDefaults(79) = "5"
        IO_02_07a_FactoryDefaults(80) = "6"
        IO_02_07a_FactoryDefaults(81) = "7"
        IO_02_07a_FactoryDefaults(82) = "8"
        'Curtain Control
        IO_02_07a_FactoryDefaults(83) = "00"
        IO_02_07a_FactoryDefaults(84) = "00"
        IO_02_07a_FactoryDefaults(85) = "00"
        IO_02_07a_FactoryDefaults(86) = "00"

        IO_02_07a_FactoryDefaults(87) = "32"
        IO_02_07a_FactoryDefaults(88) = "32"
        IO_02_07a_FactoryDefaults(89) = "32"
        IO_02_07a_FactoryDefaults(90) = "32"

        ' Curtain direction delays A to D default to hex "05".
        IO_02_07a_FactoryDefaults(91) = "05"
        IO_02_07a_FactoryDefaults(92) = "05"
        IO_02_07a_FactoryDefaults(93) = "05"
        IO_02_07a_FactoryDefaults(94) = "05"

        'DMX Address
        IO_02_07a_FactoryDefaults(95) = "00"
        IO_02_07a_FactoryDefaults(96) = "00"
        IO_02_07a_FactoryDefaults(97) = "00"
        IO_02_07a_FactoryDefaults(98) = "00"
        IO_02_07a_FactoryDefaults(99) = "00"
        IO_02_07a_FactoryDefaults(100) = "00"
        IO_02_07a_FactoryDefaults(101) = "00"
        IO_02_07a_FactoryDefaults(102) = "00"

        IO_02_07a_FactoryDefaults(103) = "01"
        IO_02_07a_FactoryDefaults(104) = "02"
        IO_02_07a_FactoryDefaults(105) = "03"
        IO_02_07a_FactoryDefaults(106) = "04"
        IO_02_07a_FactoryDefaults(107) = "05"
        IO_02_07a_FactoryDefaults(108) = "06"
        IO_02_07a_FactoryDefaults(109) = "07"
        IO_02_07a_FactoryDefaults(110) = "08"

        ' Slot 112 is the end-of-page marker; slot 111 stays "FF".
        IO_02_07a_FactoryDefaults(112) = "AA"

        ' The whole default page goes through LoadData, the same route any other page takes into
        ' the controls.
        LoadData(IO_02_07a_FactoryDefaults)
    End Sub

#End Region

#Region "Save Data To PIC"

    ''' <summary>
    ''' Encodes the current control values into the page layout and stores it in
    ''' MisaNor.DisplayMemory. Slot 74 is copied from MisaNor.UnitMemory(80) rather than taken from
    ''' a control.
    ''' </summary>
    Public Overloads Function Getdata() As Boolean

        Dim IO_02_07a(300) As String
        Dim OutputMemoryHex As String
        Dim OutputMemoryASCII As Short
        Dim Dim_Curtain, LoopCounter, OP_Relay_ON, OP_Relay_OFF, MotorRun, tempInt As Integer
        Dim tempString, tempString2, tempString3 As String

        'Setting default values
        For LoopCounter = 0 To 300
            ' Slots that no control feeds stay "FF", matching the factory page.
            IO_02_07a(LoopCounter) = "FF"
        Next

        tempString = My.Forms.MisaNor.UnitMemory(0) & My.Forms.MisaNor.UnitMemory(1) & My.Forms.MisaNor.UnitMemory(2) & My.Forms.MisaNor.UnitMemory(3)

        'Starting writing to memory
        IO_02_07a(0) = "02"
        IO_02_07a(1) = "30"
        IO_02_07a(2) = "37"
        IO_02_07a(3) = "61"
        ' These are three separate tests, not an If/ElseIf chain. If none of the buttons is
        ' checked, slot 5 keeps its "FF" fill.
        If rbSwitching.Checked = True Then
            IO_02_07a(5) = "00"
        End If
        If rbDimming.Checked = True Then
            IO_02_07a(5) = "01"
        End If
        If rbDMX.Checked = True Then
            IO_02_07a(5) = "02"
        End If

        'Relay Address
        tempInt = Relay1BankAddress.Value.ToString + 1
        IO_02_07a(16) = tempInt.ToString("X2")
        tempInt = Relay2BankAddress.Value.ToString + 1
        IO_02_07a(18) = tempInt.ToString("X2")
        tempInt = Relay3BankAddress.Value.ToString + 1
        IO_02_07a(20) = tempInt.ToString("X2")
        tempInt = Relay4BankAddress.Value.ToString + 1
        IO_02_07a(22) = tempInt.ToString("X2")
        tempInt = Relay5BankAddress.Value.ToString + 1
        IO_02_07a(24) = tempInt.ToString("X2")
        tempInt = Relay6BankAddress.Value.ToString + 1
        IO_02_07a(26) = tempInt.ToString("X2")
        tempInt = Relay7BankAddress.Value.ToString + 1
        IO_02_07a(28) = tempInt.ToString("X2")
        tempInt = Relay8BankAddress.Value.ToString + 1
        IO_02_07a(30) = tempInt.ToString("X2")

        'Relay Bank
        IO_02_07a(17) = _8WayTickBox1.Status.ToString("X2")
        IO_02_07a(19) = _8WayTickBox2.Status.ToString("X2")
        IO_02_07a(21) = _8WayTickBox3.Status.ToString("X2")
        IO_02_07a(23) = _8WayTickBox4.Status.ToString("X2")
        IO_02_07a(25) = _8WayTickBox5.Status.ToString("X2")
        IO_02_07a(27) = _8WayTickBox6.Status.ToString("X2")
        IO_02_07a(29) = _8WayTickBox7.Status.ToString("X2")
        IO_02_07a(31) = _8WayTickBox8.Status.ToString("X2")

        'Relay startup Times
        IO_02_07a(32) = Relay1StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(33) = Relay2StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(34) = Relay3StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(35) = Relay4StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(36) = Relay5StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(37) = Relay6StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(38) = Relay7StartupNoData.SetGetTime.ToString("X2")
        IO_02_07a(39) = Relay8StartupNoData.SetGetTime.ToString("X2")
        'Relay Running Times
        IO_02_07a(40) = Relay1RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(41) = Relay2RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(42) = Relay3RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(43) = Relay4RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(44) = Relay5RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(45) = Relay6RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(46) = Relay7RunningNoData.SetGetTime.ToString("X2")
        IO_02_07a(47) = Relay8RunningNoData.SetGetTime.ToString("X2")
        'Relay Startup and Running Mode
        If Relay1StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay1StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay1RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay1RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(48) = tempString2
        ' The same two-digit encoding is repeated for relays 2 to 8, filling slots 49 to 55.
        If Relay2StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay2StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay2RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay2RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(49) = tempString2
        If Relay3StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay3StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay3RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay3RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(50) = tempString2
        If Relay4StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay4StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay4RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay4RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(51) = tempString2
        If Relay5StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay5StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay5RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay5RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(52) = tempString2
        If Relay6StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay6StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay6RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay6RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(53) = tempString2
        If Relay7StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay7StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay7RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay7RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(54) = tempString2
        If Relay8StartupNoData.NothingStatus = True Then
            tempString2 = "0"
        ElseIf Relay8StartupNoData.OnStatus = True Then
            tempString2 = "1"
        Else
            tempString2 = "2"
        End If
        If Relay8RunningNoData.NothingStatus = True Then
            tempString2 &= "0"
        ElseIf Relay8RunningNoData.OnStatus = True Then
            tempString2 &= "1"
        Else
            tempString2 &= "2"
        End If
        IO_02_07a(55) = tempString2
        'Relay Switching Levels
        OP_Relay_ON = hsbOP1_RelayON.Value
        OP_Relay_OFF = hsbOP1_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        ' Multiplying by 2.55 and storing back into an Integer rounds the result. So 49 becomes
        ' 124.95, then 125, written as "7D"; 51 becomes 130, written as "82"; and 100 becomes 255,
        ' written as "FF".
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(58) = OP_Relay_ON.ToString("X2")
        IO_02_07a(66) = OP_Relay_OFF.ToString("X2")
        ' Relays 2 to 8 repeat the same clamp and scale. Relay n writes its on level to slot 57+n
        ' and its off level to slot 65+n.
        OP_Relay_ON = hsbOP2_RelayON.Value
        OP_Relay_OFF = hsbOP2_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(59) = OP_Relay_ON.ToString("X2")
        IO_02_07a(67) = OP_Relay_OFF.ToString("X2")
        OP_Relay_ON = hsbOP3_RelayON.Value
        OP_Relay_OFF = hsbOP3_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(60) = OP_Relay_ON.ToString("X2")
        IO_02_07a(68) = OP_Relay_OFF.ToString("X2")
        OP_Relay_ON = hsbOP4_RelayON.Value
        OP_Relay_OFF = hsbOP4_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(61) = OP_Relay_ON.ToString("X2")
        IO_02_07a(69) = OP_Relay_OFF.ToString("X2")
        OP_Relay_ON = hsbOP5_RelayON.Value
        OP_Relay_OFF = hsbOP5_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(62) = OP_Relay_ON.ToString("X2")
        IO_02_07a(70) = OP_Relay_OFF.ToString("X2")
        OP_Relay_ON = hsbOP6_RelayON.Value
        OP_Relay_OFF = hsbOP6_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(63) = OP_Relay_ON.ToString("X2")
        IO_02_07a(71) = OP_Relay_OFF.ToString("X2")
        OP_Relay_ON = hsbOP7_RelayON.Value
        OP_Relay_OFF = hsbOP7_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(64) = OP_Relay_ON.ToString("X2")
        IO_02_07a(72) = OP_Relay_OFF.ToString("X2")
        OP_Relay_ON = hsbOP8_RelayON.Value
        OP_Relay_OFF = hsbOP8_RelayOFF.Value
        If Not (OP_Relay_OFF - OP_Relay_ON) > 1 Then
            OP_Relay_ON = OP_Relay_OFF - 2
            If OP_Relay_ON < 3 Then
                OP_Relay_OFF = 1
                OP_Relay_ON = 3
            End If
        End If
        OP_Relay_ON *= 2.55
        OP_Relay_OFF *= 2.55
        IO_02_07a(65) = OP_Relay_ON.ToString("X2")
        IO_02_07a(73) = OP_Relay_OFF.ToString("X2")
        'Dimming Addressing
        IO_02_07a(74) = My.Forms.MisaNor.UnitMemory(80)
        ' Unlike bank addresses, dimming addresses are stored without adding 1, so a value of 12
        ' becomes "0C".
        tempInt = Relay1DimAddress.Value.ToString
        IO_02_07a(75) = tempInt.ToString("X2")
        tempInt = Relay2DimAddress.Value.ToString
        IO_02_07a(76) = tempInt.ToString("X2")
        tempInt = Relay3DimAddress.Value.ToString
        IO_02_07a(77) = tempInt.ToString("X2")
        tempInt = Relay4DimAddress.Value.ToString
        IO_02_07a(78) = tempInt.ToString("X2")
        tempInt = Relay5DimAddress.Value.ToString
        IO_02_07a(79) = tempInt.ToString("X2")
        tempInt = Relay6DimAddress.Value.ToString
        IO_02_07a(80) = tempInt.ToString("X2")
        tempInt = Relay7DimAddress.Value.ToString
        IO_02_07a(81) = tempInt.ToString("X2")
        tempInt = Relay8DimAddress.Value.ToString
        IO_02_07a(82) = tempInt.ToString("X2")
        ' Builds an eight-bit binary string with curtain A in the rightmost pair and D in the
        ' leftmost. A checked curtain gives "00" and an unchecked one "11". With A and C checked,
        ' the string is "11001100", which is 204, written as "CC".
        tempString3 = ""
        If chkSelectCurtainA.Checked = True Then
            tempString3 = "00"
        Else
            tempString3 = "11"
        End If
        If chkSelectCurtainB.Checked = True Then
            tempString3 = "00" + tempString3
        Else
            tempString3 = "11" + tempString3
        End If
        If chkSelectCurtainC.Checked = True Then
            tempString3 = "00" + tempString3
        Else
            tempString3 = "11" + tempString3
        End If
        If chkSelectCurtainD.Checked = True Then
            tempString3 = "00" + tempString3
        Else
            tempString3 = "11" + tempString3
        End If
        ' Convert.ToInt16 with base 2 parses the binary string. If all four curtains are
        ' unchecked, the result is 255, written as "FF".
        Dim_Curtain = Convert.ToInt16(tempString3, 2)
        tempString3 = Dim_Curtain.ToString("X2")
        ' In switching mode the curtain mask is always "FF", whatever the checkboxes say, which
        ' matches the factory default.
        If rbSwitching.Checked = True Then
            tempString3 = "FF"
        End If
        IO_02_07a(56) = tempString3
        ' Slot 57 is written as "08" in every case.
        IO_02_07a(57) = "08"
        'Curtain Motor Run Time
        MotorRun = Convert.ToInt32((nudMotorRunA.Value * 8))
        IO_02_07a(83) = MotorRun.ToString("X4").Substring(2, 2)
        MotorRun = Convert.ToInt32((nudMotorRunB.Value * 8))
        IO_02_07a(84) = MotorRun.ToString("X4").Substring(2, 2)
        MotorRun = Convert.ToInt32((nudMotorRunC.Value * 8))
        IO_02_07a(85) = MotorRun.ToString("X4").Substring(2, 2)
        MotorRun = Convert.ToInt32((nudMotorRunD.Value * 8))
        IO_02_07a(86) = MotorRun.ToString("X4").Substring(2, 2)
        ' The same products are recomputed to take characters 0 and 1, the high byte, into 87 to
        ' 90. In the 1600 example, slot 87 receives "32".
        MotorRun = Convert.ToInt32((nudMotorRunA.Value * 8))
        IO_02_07a(87) = MotorRun.ToString("X4").Substring(0, 2)
        MotorRun = Convert.ToInt32((nudMotorRunB.Value * 8))
        IO_02_07a(88) = MotorRun.ToString("X4").Substring(0, 2)
        MotorRun = Convert.ToInt32((nudMotorRunC.Value * 8))
        IO_02_07a(89) = MotorRun.ToString("X4").Substring(0, 2)
        MotorRun = Convert.ToInt32((nudMotorRunD.Value * 8))
        IO_02_07a(90) = MotorRun.ToString("X4").Substring(0, 2)
        'Curtain Direction Delay Time
        MotorRun = Convert.ToInt32(nudDirectionDelayA.Value)
        IO_02_07a(91) = MotorRun.ToString("X2")
        MotorRun = Convert.ToInt32(nudDirectionDelayB.Value)
        IO_02_07a(92) = MotorRun.ToString("X2")
        MotorRun = Convert.ToInt32(nudDirectionDelayC.Value)
        IO_02_07a(93) = MotorRun.ToString("X2")
        MotorRun = Convert.ToInt32(nudDirectionDelayD.Value)
        IO_02_07a(94) = MotorRun.ToString("X2")
        'DMX Address
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_1.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(95) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(103) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_2.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(96) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(104) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_3.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(97) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(105) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_4.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(98) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(106) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_5.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(99) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(107) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_6.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(100) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(108) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_7.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(101) = OutputMemoryHex.Substring(0, 2)
        IO_02_07a(109) = OutputMemoryHex.Substring(2, 2)
        OutputMemoryASCII = Convert.ToInt16(Relay_DMX_Address_8.Value)
        OutputMemoryHex = OutputMemoryASCII.ToString("X4")
        IO_02_07a(102) = OutputMemoryHex.Substring(0, 2)
        ' Relay 8's DMX address fills slots 102 and 110, the last of the DMX slots, leaving 111 as
        ' "FF" before the end marker.
        IO_02_07a(110) = OutputMemoryHex.Substring(2, 2)
        'End of Page
        IO_02_07a(112) = "AA"

        'Save to DisplayMemory
        My.Forms.MisaNor.DisplayMemory = IO_02_07a

        ' This is the only return statement, so the result is always True. Failures such as a
        ' Convert overflow surface as exceptions, not as False.
        Return True
    End Function

#End Region

End Class
