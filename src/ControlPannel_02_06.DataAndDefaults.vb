Partial Public Class ControlPannel_02_06
    Inherits System.Windows.Forms.UserControl

    Private Sub ControlPannel_02_06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tab pages are taken by position, so the designer order must stay address, then loss of
        ' data, then switching levels.
        TabStore_Address = TabBox.TabPages(0)
        TabStore_LossOfData = TabBox.TabPages(1)
        TabStore_RelaySwitchingLevels = TabBox.TabPages(2)

    End Sub


    ''' <summary>
    ''' Fills a 301-entry image with the factory values and hands it to LoadData. Byte 80 keeps the
    ''' value already in MisaNor.UnitMemory, so loading defaults never resets it. Fields not
    ''' listed stay "FF", as in Getdata.
    ''' </summary>
    Public Sub SetFactoryDefaults()
        ' An upper bound of 300 gives 301 entries, indexes 0 to 300. Getdata uses the same size,
        ' so keep the two in step.
        Dim LoadMemory(300) As String
        Dim CurrentField As Integer

        For CurrentField = 0 To 300
            LoadMemory(CurrentField) = "FF"
        Next

        LoadMemory(0) = "02"
        LoadMemory(1) = "30"
        LoadMemory(2) = "36"
        LoadMemory(3) = "20"
        LoadMemory(5) = "00"                    '############# real need checking

        '=====================================================================================
        '     Relay         Setview        Display
        '=====================================================================================
        LoadMemory(16) = "01"        'Address relay 1
        LoadMemory(17) = "01"               'Setting not importent
        LoadMemory(18) = "01"        'Address relay 2
        LoadMemory(19) = "02"               'Setting not importent
        LoadMemory(20) = "01"        'Address relay 3
        LoadMemory(21) = "03"               'Setting not importent
        LoadMemory(22) = "01"        'Address relay 4
        LoadMemory(23) = "04"               'Setting not importent
        LoadMemory(24) = "01"        'Address relay 5
        LoadMemory(25) = "05"               'Setting not importent
        LoadMemory(26) = "01"        'Address relay 6
        LoadMemory(27) = "06"               'Setting not importent
        LoadMemory(28) = "01"        'Address relay 7
        LoadMemory(29) = "07"               'Setting not importent
        LoadMemory(30) = "01"        'Address relay 8
        LoadMemory(31) = "08"               'Setting not importent
        '=====================================================================================
        LoadMemory(32) = "01"
        LoadMemory(33) = "01"
        LoadMemory(34) = "01"
        LoadMemory(35) = "01"
        LoadMemory(36) = "01"
        LoadMemory(37) = "01"
        LoadMemory(38) = "01"
        LoadMemory(39) = "01"
        '=====================================================================================
        LoadMemory(40) = "3C"
        LoadMemory(41) = "3C"
        LoadMemory(42) = "3C"
        LoadMemory(43) = "3C"
        LoadMemory(44) = "3C"
        LoadMemory(45) = "3C"
        LoadMemory(46) = "3C"
        LoadMemory(47) = "3C"

        ' "00" is the same byte Getdata writes when both start-up and running are set to nothing.
        LoadMemory(48) = "00"  'first 4 bits relay 1 start up(ticked value), last 4 bits relay 1running(can be set)
        LoadMemory(49) = "00"  'first 4 bits relay 2 start up(ticked value), last 4 bits relay 2 running(can be set)
        LoadMemory(50) = "00"  'first 4 bits relay 3 start up(ticked value), last 4 bits relay 3 running(can be set)
        LoadMemory(51) = "00"  'first 4 bits relay 4 start up(ticked value), last 4 bits relay 4 running(can be set)
        LoadMemory(52) = "00"  'first 4 bits relay 5 start up(ticked value), last 4 bits relay 5 running(can be set)
        LoadMemory(53) = "00"  'first 4 bits relay 6 start up(ticked value), last 4 bits relay 6 running(can be set)
        LoadMemory(54) = "00"  'first 4 bits relay 7 start up(ticked value), last 4 bits relay 7 running(can be set)
        LoadMemory(55) = "00"  'first 4 bits relay 8 start up(ticked value), last 4 bits relay 8 running(can be set)
        '==================================================================================================
        LoadMemory(64) = "05" 'Relay 1 on setting
        LoadMemory(65) = "05" 'Relay 2 on setting
        LoadMemory(66) = "05" 'Relay 3 on setting
        LoadMemory(67) = "05" 'Relay 4 on setting
        LoadMemory(68) = "05" 'Relay 5 on setting
        LoadMemory(69) = "05" 'Relay 6 on setting
        LoadMemory(70) = "05" 'Relay 7 on setting
        LoadMemory(71) = "05" 'Relay 8 on setting
        LoadMemory(72) = "05" 'Relay 1 off setting
        LoadMemory(73) = "05" 'Relay 2 off setting
        LoadMemory(74) = "05" 'Relay 3 off setting
        LoadMemory(75) = "05" 'Relay 4 off setting
        LoadMemory(76) = "05" 'Relay 5 off setting
        LoadMemory(77) = "05" 'Relay 6 off setting
        LoadMemory(78) = "05" 'Relay 7 off setting
        LoadMemory(79) = "05" 'Relay 8 off setting
        '==================================================================================================
        LoadMemory(80) = MisaNor.UnitMemory(80)
        ' Dim addresses default to 1 to 8 for relays 1 to 8, written as single characters.
        LoadMemory(81) = "1" 'Osp Code
        LoadMemory(82) = "2" 'Osp Code
        LoadMemory(83) = "3" 'Osp Code
        LoadMemory(84) = "4" 'Osp Code
        LoadMemory(85) = "5" 'Osp Code
        LoadMemory(86) = "6" 'Osp Code
        LoadMemory(87) = "7" 'Osp Code
        LoadMemory(88) = "8" 'Osp Code

        LoadMemory(112) = "AA"
        LoadData(LoadMemory)
    End Sub
    ''' <summary>
    ''' Builds the whole memory image from the controls and publishes it through
    ''' MisaNor.DisplayMemory. The Boolean is always True. Bytes not set here (4, 6 to 15, 56 to
    ''' 63, 89 to 111 and 113 to 300) stay "FF". Byte 80 is copied from MisaNor.UnitMemory, so
    ''' nothing on this screen changes it.
    ''' </summary>
    Public Function Getdata() As Boolean
        Dim SendMemory(300) As String
        Dim FieldCounter As Integer
        Dim TickedBoxValue As Integer
        Dim Local As String
        Dim Temp As Integer

        For FieldCounter = 0 To 300
            SendMemory(FieldCounter) = "FF"
        Next

        ' Header bytes 0 to 3 and byte 112 are fixed values that match SetFactoryDefaults, so
        ' change both places together.
        SendMemory(0) = "02"
        SendMemory(1) = "30"
        SendMemory(2) = "36"
        SendMemory(3) = "20"

        ' If neither radio button is checked, byte 5 stays "FF".
        If rbSwitching.Checked = True Then SendMemory(5) = "00"        'grab ics setting
        If rbDimming.Checked = True Then SendMemory(5) = "01"        'grab ics setting

        '=======================================================================================
        TickedBoxValue = CInt(CDbl(Relay1BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(16) = TickedBoxValue.ToString("X2")
        TickedBoxValue = CInt(CDbl(Relay2BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(18) = TickedBoxValue.ToString("X2")          'convert to hex and add to memory
        TickedBoxValue = CInt(CDbl(Relay3BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(20) = TickedBoxValue.ToString("X2")          'convert to hex and add to memory
        TickedBoxValue = CInt(CDbl(Relay4BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(22) = TickedBoxValue.ToString("X2")          'convert to hex and add to memory
        TickedBoxValue = CInt(CDbl(Relay5BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(24) = TickedBoxValue.ToString("X2")          'convert to hex and add to memory
        TickedBoxValue = CInt(CDbl(Relay6BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(26) = TickedBoxValue.ToString("X2")          'convert to hex and add to memory
        TickedBoxValue = CInt(CDbl(Relay7BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(28) = TickedBoxValue.ToString("X2")          'convert to hex and add to memory
        TickedBoxValue = CInt(CDbl(Relay8BankAddress.Value.ToString) + 1)      'make it into a number to convert to hex
        SendMemory(30) = TickedBoxValue.ToString("X2")
        '==========================================================================================================
        'send the value of the tickboxes
        SendMemory(17) = _8WayTickBox1.Status.ToString("X2")
        SendMemory(19) = _8WayTickBox2.Status.ToString("X2")
        SendMemory(21) = _8WayTickBox3.Status.ToString("X2")
        SendMemory(23) = _8WayTickBox4.Status.ToString("X2")
        SendMemory(25) = _8WayTickBox5.Status.ToString("X2")
        SendMemory(27) = _8WayTickBox6.Status.ToString("X2")
        SendMemory(29) = _8WayTickBox7.Status.ToString("X2")
        SendMemory(31) = _8WayTickBox8.Status.ToString("X2")

        'start time
        SendMemory(32) = Relay1StartupNoData.SetGetTime.ToString("X2")
        SendMemory(33) = Relay2StartupNoData.SetGetTime.ToString("X2")
        SendMemory(34) = Relay3StartupNoData.SetGetTime.ToString("X2")
        SendMemory(35) = Relay4StartupNoData.SetGetTime.ToString("X2")
        SendMemory(36) = Relay5StartupNoData.SetGetTime.ToString("X2")
        SendMemory(37) = Relay6StartupNoData.SetGetTime.ToString("X2")
        SendMemory(38) = Relay7StartupNoData.SetGetTime.ToString("X2")
        SendMemory(39) = Relay8StartupNoData.SetGetTime.ToString("X2")

        SendMemory(40) = Relay1RunningNoData.SetGetTime.ToString("X2")
        SendMemory(41) = Relay2RunningNoData.SetGetTime.ToString("X2")
        SendMemory(42) = Relay3RunningNoData.SetGetTime.ToString("X2")
        SendMemory(43) = Relay4RunningNoData.SetGetTime.ToString("X2")
        SendMemory(44) = Relay5RunningNoData.SetGetTime.ToString("X2")
        SendMemory(45) = Relay6RunningNoData.SetGetTime.ToString("X2")
        SendMemory(46) = Relay7RunningNoData.SetGetTime.ToString("X2")
        SendMemory(47) = Relay8RunningNoData.SetGetTime.ToString("X2")

        ' Two decimal digits, start-up mode then running mode, each 0 for nothing, 1 for on and 2
        ' otherwise. The pair is read as a hex byte, so each mode fills one nibble. Example:
        ' start-up On and running Nothing gives "10". NothingStatus is tested before OnStatus, so
        ' it wins if both are set.
        If Relay1StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay1StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay1RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay1RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(48) = Local

        If Relay2StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay2StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay2RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay2RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(49) = Local

        If Relay3StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay3StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay3RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay3RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(50) = Local

        If Relay4StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay4StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay4RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay4RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(51) = Local

        If Relay5StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay5StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay5RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay5RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(52) = Local

        If Relay6StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay6StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay6RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay6RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(53) = Local

        If Relay7StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay7StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay7RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay7RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(54) = Local

        If Relay8StartupNoData.NothingStatus = True Then
            Local = "0"
        ElseIf Relay8StartupNoData.OnStatus = True Then
            Local = "1"
        Else
            Local = "2"
        End If
        If Relay8RunningNoData.NothingStatus = True Then
            Local = Local + "0"
        ElseIf Relay8RunningNoData.OnStatus = True Then
            Local = Local + "1"
        Else
            Local = Local + "2"
        End If
        SendMemory(55) = Local

        '=======================================================================================================
        Temp = CInt(hsbOP1_RelayON.Value * 2.56)
        SendMemory(64) = Temp.ToString("X2")
        Temp = CInt(hsbOP2_RelayON.Value * 2.56)
        SendMemory(65) = Temp.ToString("X2")
        Temp = CInt(hsbOP3_RelayON.Value * 2.56)
        SendMemory(66) = Temp.ToString("X2")
        Temp = CInt(hsbOP4_RelayON.Value * 2.56)
        SendMemory(67) = Temp.ToString("X2")
        Temp = CInt(hsbOP5_RelayON.Value * 2.56)
        SendMemory(68) = Temp.ToString("X2")
        Temp = CInt(hsbOP6_RelayON.Value * 2.56)
        SendMemory(69) = Temp.ToString("X2")
        Temp = CInt(hsbOP7_RelayON.Value * 2.56)
        SendMemory(70) = Temp.ToString("X2")
        Temp = CInt(hsbOP8_RelayON.Value * 2.56)
        SendMemory(71) = Temp.ToString("X2")

        Temp = CInt(hsbOP1_RelayOFF.Value * 2.56)
        SendMemory(72) = Temp.ToString("X2")
        Temp = CInt(hsbOP2_RelayOFF.Value * 2.56)
        SendMemory(73) = Temp.ToString("X2")
        Temp = CInt(hsbOP3_RelayOFF.Value * 2.56)
        SendMemory(74) = Temp.ToString("X2")
        Temp = CInt(hsbOP4_RelayOFF.Value * 2.56)
        SendMemory(75) = Temp.ToString("X2")
        Temp = CInt(hsbOP5_RelayOFF.Value * 2.56)
        SendMemory(76) = Temp.ToString("X2")
        Temp = CInt(hsbOP6_RelayOFF.Value * 2.56)
        SendMemory(77) = Temp.ToString("X2")
        Temp = CInt(hsbOP7_RelayOFF.Value * 2.56)
        SendMemory(78) = Temp.ToString("X2")
        Temp = CInt(hsbOP8_RelayOFF.Value * 2.56)
        SendMemory(79) = Temp.ToString("X2")

        '======================================================================================================================
        SendMemory(80) = MisaNor.UnitMemory(80)           'OSP_On_Off_Dim
        ' Dim addresses go out as the control shows them, with no +1 as for bank addresses, so 12
        ' is written "0C".
        TickedBoxValue = CInt(Relay1DimAddress.Value.ToString)
        SendMemory(81) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay2DimAddress.Value.ToString)
        SendMemory(82) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay3DimAddress.Value.ToString)
        SendMemory(83) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay4DimAddress.Value.ToString)
        SendMemory(84) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay5DimAddress.Value.ToString)
        SendMemory(85) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay6DimAddress.Value.ToString)
        SendMemory(86) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay7DimAddress.Value.ToString)
        SendMemory(87) = TickedBoxValue.ToString("X2") 'Dim_Address
        TickedBoxValue = CInt(Relay8DimAddress.Value.ToString)
        SendMemory(88) = TickedBoxValue.ToString("X2") 'Dim_Address
        SendMemory(112) = "AA"           'ECHO and check sum
        ' SendMemory is a local array, so DisplayMemory receives a fresh image on every call.
        MisaNor.DisplayMemory = SendMemory
        Return True
    End Function
End Class
