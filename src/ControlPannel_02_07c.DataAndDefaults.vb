' Builds a 301-slot memory image of two-character hex strings for a unit. The image comes either
' from fixed defaults or from the current state of this control's widgets. Every slot starts as
' "FF" and then gets the same layout: header bytes 0–3 and mode byte 5, bank/status pairs at
' 16–31, SetGetTime values at 32–47, state codes at 48–55, the curtain byte at 56 and constant 57,
' relay on/off levels at 58–73, a value copied from MisaNor.UnitMemory(80) at 74, dim addresses at
' 75–82, motor run times at 83–90, direction delays at 91–94, DMX addresses at 95–110 and a
' closing "AA" at 112. SetFactoryDefaults hands its image to LoadData, while Getdata reads the
' controls and publishes its image to MisaNor.DisplayMemory. The Load handler captures the first
' four tab pages into fields.
Partial Public Class ControlPannel_02_07c
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Filled on Load with TabBox pages 0 to 3 by index; typed as Object, so using them as TabPage
    ''' needs a cast.
    ''' </summary>
    Dim TabStore_Address As Object
    Dim TabStore_LossOfData As Object
    Dim TabStore_RelaySwitchingLevels As Object
    Dim TabStore_CurtainControl As Object

    ''' <summary>
    ''' Needs TabBox to hold at least four pages when the control loads, or Item(3) throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub ControlPannel_02_07c_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabStore_Address = TabBox.TabPages.Item(0)
        TabStore_LossOfData = TabBox.TabPages.Item(1)
        TabStore_RelaySwitchingLevels = TabBox.TabPages.Item(2)
        TabStore_CurtainControl = TabBox.TabPages.Item(3)
    End Sub

    ''' <summary>
    ''' Produces the default image in the same index layout Getdata writes, so LoadData can treat
    ''' both alike; slot 74 is read from MisaNor.UnitMemory(80), which must already hold at least 81
    ''' entries.
    ''' </summary>
    Sub SetFactoryDefaults()
        ' A VB bound of 300 gives 301 slots, indices 0 to 300.
        Dim TempMemory(300) As String
        Dim Icount As Integer

        ' Slots not set below stay "FF", including 4, 6–15, 111 and everything from 113 up.
        For Icount = 0 To 300
            TempMemory(Icount) = "FF" 'set default status to be no change!
        Next

        'Default memory to -
        TempMemory(0) = "02"
        ' Slots 0–3 are written with exactly these values in Getdata too, so both images share the
        ' same header.
        TempMemory(1) = "30"
        TempMemory(2) = "37"
        TempMemory(3) = "63"
        TempMemory(5) = "00"

        ' Even slots 16–30 hold a bank value and odd slots 17–31 a status value for relays 1–8. A
        ' bank value of "01" matches what Getdata writes when a bank address control reads 0,
        ' because Getdata adds 1.
        TempMemory(16) = "01"
        TempMemory(17) = "01"
        TempMemory(18) = "01"
        TempMemory(19) = "02"
        TempMemory(20) = "01"
        TempMemory(21) = "03"
        TempMemory(22) = "01"
        TempMemory(23) = "04"
        TempMemory(24) = "01"
        TempMemory(25) = "05"
        TempMemory(26) = "01"
        TempMemory(27) = "06"
        TempMemory(28) = "01"
        TempMemory(29) = "07"
        TempMemory(30) = "01"
        TempMemory(31) = "08"

        ' Defaults for the startup SetGetTime values of relays 1–8; 40–47 hold the running values,
        ' "3C" being 60.
        TempMemory(32) = "01"
        TempMemory(33) = "01"
        TempMemory(34) = "01"
        TempMemory(35) = "01"
        TempMemory(36) = "01"
        TempMemory(37) = "01"
        TempMemory(38) = "01"
        TempMemory(39) = "01"

        TempMemory(40) = "3C"
        TempMemory(41) = "3C"
        TempMemory(42) = "3C"
        TempMemory(43) = "3C"
        TempMemory(44) = "3C"
        TempMemory(45) = "3C"
        TempMemory(46) = "3C"
        TempMemory(47) = "3C"

        ' Slots 48–55 are two-digit codes in Getdata, startup digit then running digit. "00" is
        ' what it writes when both NothingStatus flags are set.
        TempMemory(48) = "00"
        TempMemory(49) = "00"
        TempMemory(50) = "00"
        TempMemory(51) = "00"
        TempMemory(52) = "00"
        TempMemory(53) = "00"
        TempMemory(54) = "00"
        TempMemory(55) = "00"

        ' "FF" is also what Getdata writes to slot 56 in switching mode, and slot 57 is "08" in
        ' both images.
        TempMemory(56) = "FF"
        TempMemory(57) = "08"
        ' Slots 58–65 are relay ON levels and 66–73 OFF levels for relays 1–8, already on
        ' Getdata's 0–255 scale.
        TempMemory(58) = "05"
        TempMemory(59) = "05"
        TempMemory(60) = "05"
        TempMemory(61) = "05"
        TempMemory(62) = "05"
        TempMemory(63) = "05"
        TempMemory(64) = "05"
        TempMemory(65) = "05"

        TempMemory(66) = "05"
        TempMemory(67) = "05"
        TempMemory(68) = "05"
        TempMemory(69) = "05"
        TempMemory(70) = "05"
        TempMemory(71) = "05"
        TempMemory(72) = "05"
        TempMemory(73) = "05"

        ' Slot 74 is not a default but a copy of the unit's current value, the same copy Getdata
        ' makes.
        TempMemory(74) = My.Forms.MisaNor.UnitMemory(80)

        ' Dim addresses for relays 1–8 are stored as single characters here, while Getdata writes
        ' them as two hex digits.
        TempMemory(75) = "1"
        TempMemory(76) = "2"
        TempMemory(77) = "3"
        TempMemory(78) = "4"
        TempMemory(79) = "5"
        TempMemory(80) = "6"
        TempMemory(81) = "7"
        TempMemory(82) = "8"

        ' Motor run time per curtain is split low byte (83–86) then high byte (87–90). "00","32"
        ' is 0x3200 = 12800, which Getdata would produce from a run value of 1600, since it
        ' multiplies by 8.
        TempMemory(83) = "00"
        TempMemory(84) = "00"
        TempMemory(85) = "00"
        TempMemory(86) = "00"
        TempMemory(87) = "32"
        TempMemory(88) = "32"
        TempMemory(89) = "32"
        TempMemory(90) = "32"

        ' Direction delay of 5 for each of curtains A–D.
        TempMemory(91) = "05"
        TempMemory(92) = "05"
        TempMemory(93) = "05"
        TempMemory(94) = "05"

        ' DMX addresses are split high byte (95–102) then low byte (103–110), so these defaults
        ' give relays 1–8 addresses 1 to 8.
        TempMemory(95) = "00"
        TempMemory(96) = "00"
        TempMemory(97) = "00"
        TempMemory(98) = "00"
        TempMemory(99) = "00"
        TempMemory(100) = "00"
        TempMemory(101) = "00"
        TempMemory(102) = "00"

        TempMemory(103) = "01"
        TempMemory(104) = "02"
        TempMemory(105) = "03"
        TempMemory(106) = "04"
        TempMemory(107) = "05"
        TempMemory(108) = "06"
        TempMemory(109) = "07"
        TempMemory(110) = "08"


        ' The closing marker; slot 111 between it and the DMX block stays "FF".
        TempMemory(112) = "AA"


        ' The defaults reach the controls only through LoadData; nothing here writes
        ' DisplayMemory.
        LoadData(TempMemory)
    End Sub

    ''' <summary>
    ''' Converts the control's current settings into the memory image and stores it on MisaNor;
    ''' there is no path that returns False.
    ''' </summary>
    Public Function Getdata() As Boolean
        Dim TempMemory(300) As String
        Dim NewStartAddress As String
        Dim ByteValue As Short
        Dim ValueON As Integer
        Dim ValueOFF As Integer
        Dim BankAdd As Integer
        Dim TempStr As String
        Dim TempString As String
        Dim TempCurtainMoveControl As String
        Dim TempValue As Integer

        Dim Icount As Integer

        ' The same "FF" fill as the defaults, so any slot not set below is left as "FF".
        For Icount = 0 To 300
            TempMemory(Icount) = "FF" 'set default status to be no change!
        Next
        NewStartAddress = My.Forms.MisaNor.UnitMemory(0) & My.Forms.MisaNor.UnitMemory(1) & My.Forms.MisaNor.UnitMemory(2) & My.Forms.MisaNor.UnitMemory(3)

        TempMemory(0) = "02"
        TempMemory(1) = "30"
        TempMemory(2) = "37"
        TempMemory(3) = "63"
        'Operation Mode
        If rbSwitching.Checked = True Then
            ' If none of the three buttons is checked, slot 5 keeps "FF". If several were checked,
            ' the later test wins, so DMX beats dimming beats switching.
            TempMemory(5) = "00"
        End If

        If rbDimming.Checked = True Then
            TempMemory(5) = "01"
        End If

        If rbDMX.Checked = True Then
            TempMemory(5) = "02"
        End If
        ' Value.ToString + 1 mixes a string and an Integer, so VB converts the string back to a
        ' number and adds; a control reading 0 stores "01", and 15 stores "10".
        BankAdd = Relay1BankAddress.Value.ToString + 1 : TempMemory(16) = BankAdd.ToString("X2")
        BankAdd = Relay2BankAddress.Value.ToString + 1 : TempMemory(18) = BankAdd.ToString("X2")
        BankAdd = Relay3BankAddress.Value.ToString + 1 : TempMemory(20) = BankAdd.ToString("X2")
        BankAdd = Relay4BankAddress.Value.ToString + 1 : TempMemory(22) = BankAdd.ToString("X2")
        BankAdd = Relay5BankAddress.Value.ToString + 1 : TempMemory(24) = BankAdd.ToString("X2")
        BankAdd = Relay6BankAddress.Value.ToString + 1 : TempMemory(26) = BankAdd.ToString("X2")
        BankAdd = Relay7BankAddress.Value.ToString + 1 : TempMemory(28) = BankAdd.ToString("X2")
        BankAdd = Relay8BankAddress.Value.ToString + 1 : TempMemory(30) = BankAdd.ToString("X2")


        ' Each status fills the odd slot just after its relay's bank slot, giving interleaved
        ' pairs 16/17 through 30/31.
        TempMemory(17) = _8WayTickBox1.Status.ToString("X2")
        TempMemory(19) = _8WayTickBox2.Status.ToString("X2")
        TempMemory(21) = _8WayTickBox3.Status.ToString("X2")
        TempMemory(23) = _8WayTickBox4.Status.ToString("X2")
        TempMemory(25) = _8WayTickBox5.Status.ToString("X2")
        TempMemory(27) = _8WayTickBox6.Status.ToString("X2")
        TempMemory(29) = _8WayTickBox7.Status.ToString("X2")
        TempMemory(31) = _8WayTickBox8.Status.ToString("X2")


        ' X2 pads to two hex digits but does not truncate, so a time above 255 would write three
        ' characters into the slot.
        TempMemory(32) = Relay1StartupNoData.SetGetTime.ToString("X2")
        TempMemory(33) = Relay2StartupNoData.SetGetTime.ToString("X2")
        TempMemory(34) = Relay3StartupNoData.SetGetTime.ToString("X2")
        TempMemory(35) = Relay4StartupNoData.SetGetTime.ToString("X2")
        TempMemory(36) = Relay5StartupNoData.SetGetTime.ToString("X2")
        TempMemory(37) = Relay6StartupNoData.SetGetTime.ToString("X2")
        TempMemory(38) = Relay7StartupNoData.SetGetTime.ToString("X2")
        TempMemory(39) = Relay8StartupNoData.SetGetTime.ToString("X2")

        TempMemory(40) = Relay1RunningNoData.SetGetTime.ToString("X2")
        TempMemory(41) = Relay2RunningNoData.SetGetTime.ToString("X2")
        TempMemory(42) = Relay3RunningNoData.SetGetTime.ToString("X2")
        TempMemory(43) = Relay4RunningNoData.SetGetTime.ToString("X2")
        TempMemory(44) = Relay5RunningNoData.SetGetTime.ToString("X2")
        TempMemory(45) = Relay6RunningNoData.SetGetTime.ToString("X2")
        TempMemory(46) = Relay7RunningNoData.SetGetTime.ToString("X2")
        TempMemory(47) = Relay8RunningNoData.SetGetTime.ToString("X2")

        'Relay1StartupNoData
        If Relay1StartupNoData.NothingStatus = True Then
            ' The first digit encodes the startup state and the second the running state: 0 if
            ' NothingStatus, else 1 if OnStatus, else 2. For example, startup On and running
            ' Nothing gives "10".
            TempStr = "0"
        Else
            If Relay1StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay1RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay1RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        ' The code string is stored as built, not hex-converted, so slots 48–55 only ever contain
        ' digits 0–2.
        TempMemory(48) = TempStr

        'Relay2NoLineData
        If Relay2StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay2StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay2RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay2RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(49) = TempStr

        'Relay3NoLineData
        If Relay3StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay3StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay3RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay3RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(50) = TempStr

        'Relay4NoLineData
        If Relay4StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay4StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay4RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay4RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(51) = TempStr

        'Relay5NoLineData
        If Relay5StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay5StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay5RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay5RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(52) = TempStr

        'Relay6NoLineData
        If Relay6StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay6StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay6RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay6RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(53) = TempStr

        'Relay7NoLineData
        If Relay7StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay7StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay7RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay7RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(54) = TempStr

        'Relay8NoLineData
        If Relay8StartupNoData.NothingStatus = True Then
            TempStr = "0"
        Else
            If Relay8StartupNoData.OnStatus = True Then
                TempStr = "1"
            Else
                TempStr = "2"
            End If
        End If

        If Relay8RunningNoData.NothingStatus = True Then
            TempStr = TempStr & "0"
        Else
            If Relay8RunningNoData.OnStatus = True Then
                TempStr = TempStr & "1"
            Else
                TempStr = TempStr & "2"
            End If
        End If
        TempMemory(55) = TempStr

        ' Relay 1's ON level goes to slot 58 and its OFF level to slot 66; relays 2–8 repeat this
        ' with slots 59–65 and 67–73.
        ValueON = hsbOP1_RelayON.Value
        ValueOFF = hsbOP1_RelayOFF.Value
        ' When OFF is less than 2 above ON, ON is pulled to OFF − 2. For example, ON 50 and OFF 51
        ' become 49 and 51. If that drops ON below 3, the pair is forced to ON 3 and OFF 1; for
        ' example, ON 3 and OFF 4 end as 3 and 1.
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ' Multiplying by 2.55 maps 0–100 onto 0–255, and assigning the Double to an Integer rounds
        ' to the nearest whole number, with ties going to the even number. So 49 gives 124.95,
        ' which becomes 125 ("7D"), 51 gives 130 ("82"), and 100 gives 255 ("FF").
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(58) = ValueON.ToString("X2")
        TempMemory(66) = ValueOFF.ToString("X2")

        ValueON = hsbOP2_RelayON.Value
        ValueOFF = hsbOP2_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(59) = ValueON.ToString("X2")
        TempMemory(67) = ValueOFF.ToString("X2")

        ValueON = hsbOP3_RelayON.Value
        ValueOFF = hsbOP3_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(60) = ValueON.ToString("X2")
        TempMemory(68) = ValueOFF.ToString("X2")

        ValueON = hsbOP4_RelayON.Value
        ValueOFF = hsbOP4_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(61) = ValueON.ToString("X2")
        TempMemory(69) = ValueOFF.ToString("X2")

        ValueON = hsbOP5_RelayON.Value
        ValueOFF = hsbOP5_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(62) = ValueON.ToString("X2")
        TempMemory(70) = ValueOFF.ToString("X2")

        ValueON = hsbOP6_RelayON.Value
        ValueOFF = hsbOP6_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(63) = ValueON.ToString("X2")
        TempMemory(71) = ValueOFF.ToString("X2")

        ValueON = hsbOP7_RelayON.Value
        ValueOFF = hsbOP7_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(64) = ValueON.ToString("X2")
        TempMemory(72) = ValueOFF.ToString("X2")

        ValueON = hsbOP8_RelayON.Value
        ValueOFF = hsbOP8_RelayOFF.Value
        If (ValueOFF - ValueON) < 2 Then
            'check not going to get a lock up scenerio
            ValueON = ValueOFF - 2
            If ValueON < 3 Then
                ValueOFF = 1
                ValueON = 3
            End If
        End If
        ValueON = ValueON * 2.55
        ValueOFF = ValueOFF * 2.55
        TempMemory(65) = ValueON.ToString("X2")
        TempMemory(73) = ValueOFF.ToString("X2")

        ' Slot 74 carries the unit's existing value through unchanged, exactly as
        ' SetFactoryDefaults does.
        TempMemory(74) = My.Forms.MisaNor.UnitMemory(80)

        ' Unlike the bank addresses, dim addresses get no +1, so a control reading 12 stores "0C".
        BankAdd = Relay1DimAddress.Value.ToString : TempMemory(75) = BankAdd.ToString("X2")
        BankAdd = Relay2DimAddress.Value.ToString : TempMemory(76) = BankAdd.ToString("X2")
        BankAdd = Relay3DimAddress.Value.ToString : TempMemory(77) = BankAdd.ToString("X2")
        BankAdd = Relay4DimAddress.Value.ToString : TempMemory(78) = BankAdd.ToString("X2")
        BankAdd = Relay5DimAddress.Value.ToString : TempMemory(79) = BankAdd.ToString("X2")
        BankAdd = Relay6DimAddress.Value.ToString : TempMemory(80) = BankAdd.ToString("X2")

        BankAdd = Relay7DimAddress.Value.ToString : TempMemory(81) = BankAdd.ToString("X2")
        BankAdd = Relay8DimAddress.Value.ToString : TempMemory(82) = BankAdd.ToString("X2")

        ' Each curtain contributes two bits, and later curtains are prepended, so A ends in bits
        ' 0–1 and D in bits 6–7. With only A and C checked the string is "11001100", which is
        ' 0xCC.
        TempCurtainMoveControl = ""
        'Start generating the curtain control byte
        If chkSelectCurtainA.Checked = True Then
            TempCurtainMoveControl = "00" 'listen
        Else
            TempCurtainMoveControl = "11" 'ignore
        End If
        If chkSelectCurtainB.Checked = True Then
            TempCurtainMoveControl = "00" & TempCurtainMoveControl 'listen
        Else
            TempCurtainMoveControl = "11" & TempCurtainMoveControl 'ignore
        End If
        If chkSelectCurtainC.Checked = True Then
            TempCurtainMoveControl = "00" & TempCurtainMoveControl 'listen
        Else
            TempCurtainMoveControl = "11" & TempCurtainMoveControl 'ignore
        End If
        If chkSelectCurtainD.Checked = True Then
            TempCurtainMoveControl = "00" & TempCurtainMoveControl 'listen
        Else
            TempCurtainMoveControl = "11" & TempCurtainMoveControl 'ignore
        End If

        'Convert to MemoryMap Value
        TempValue = Convert.ToInt16(TempCurtainMoveControl, 2)
        ' The binary string has at most eight ones, 255, so it fits Int16 and formats as two hex
        ' digits.
        TempCurtainMoveControl = TempValue.ToString("X2")
        ' Switching mode overrides the curtain byte with "FF" whatever the checkboxes say.
        If rbSwitching.Checked Then
            TempCurtainMoveControl = "FF"
        End If
        TempMemory(56) = TempCurtainMoveControl

        ' Slot 57 is the same constant as in the defaults and does not depend on any control.
        TempMemory(57) = "08"

        ' Run time is multiplied by 8 and formatted as four hex digits, and the last two become
        ' the low byte in 83–86. For example, 1600 gives 12800 = "3200", so the low byte is "00".
        TempValue = nudMotorRunA.Value * 8
        TempMemory(83) = TempValue.ToString("X4").Substring(2, 2)

        TempValue = nudMotorRunB.Value * 8
        TempMemory(84) = TempValue.ToString("X4").Substring(2, 2)

        TempValue = nudMotorRunC.Value * 8
        TempMemory(85) = TempValue.ToString("X4").Substring(2, 2)

        TempValue = nudMotorRunD.Value * 8
        TempMemory(86) = TempValue.ToString("X4").Substring(2, 2)

        ' The same products are recomputed for the high bytes in 87–90. With the 1600 example the
        ' first two digits give "32", matching the default image.
        TempValue = nudMotorRunA.Value * 8
        TempMemory(87) = TempValue.ToString("X4").Substring(0, 2)

        TempValue = nudMotorRunB.Value * 8
        TempMemory(88) = TempValue.ToString("X4").Substring(0, 2)

        TempValue = nudMotorRunC.Value * 8
        TempMemory(89) = TempValue.ToString("X4").Substring(0, 2)

        TempValue = nudMotorRunD.Value * 8
        TempMemory(90) = TempValue.ToString("X4").Substring(0, 2)

        ' Direction delays are single bytes written as two hex digits, one each for curtains A–D
        ' in 91–94.
        TempValue = nudDirectionDelayA.Value
        TempMemory(91) = TempValue.ToString("X2")
        TempValue = nudDirectionDelayB.Value
        TempMemory(92) = TempValue.ToString("X2")
        TempValue = nudDirectionDelayC.Value
        TempMemory(93) = TempValue.ToString("X2")
        TempValue = nudDirectionDelayD.Value
        TempMemory(94) = TempValue.ToString("X2")

        ' The address is narrowed to Short and formatted as four hex digits. The high byte goes to
        ' 95–102 and the low byte to 103–110, the reverse of the motor run order. For example, 300
        ' gives "012C", which splits into "01" and "2C".
        ByteValue = Convert.ToInt16(Relay_DMX_Address_1.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(95) = TempString.Substring(0, 2)
        TempMemory(103) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_2.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(96) = TempString.Substring(0, 2)
        TempMemory(104) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_3.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(97) = TempString.Substring(0, 2)
        TempMemory(105) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_4.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(98) = TempString.Substring(0, 2)
        TempMemory(106) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_5.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(99) = TempString.Substring(0, 2)
        TempMemory(107) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_6.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(100) = TempString.Substring(0, 2)
        TempMemory(108) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_7.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(101) = TempString.Substring(0, 2)
        TempMemory(109) = TempString.Substring(2, 2)

        ByteValue = Convert.ToInt16(Relay_DMX_Address_8.Value)
        TempString = ByteValue.ToString("X4")
        TempMemory(102) = TempString.Substring(0, 2)
        TempMemory(110) = TempString.Substring(2, 2)

        ' The closing marker matches the default image, and slot 111 again stays "FF".
        TempMemory(112) = "AA"

        ' The form receives this array object itself, not a copy, so the image is published as a
        ' whole only after every slot is filled.
        My.Forms.MisaNor.DisplayMemory = TempMemory
        ' The result is always True, so callers cannot use it to detect bad input.
        Return True
    End Function

End Class
