''' <summary>
''' Edits the settings of eight relays and converts them to and from a 301-slot array of
''' two-character hexadecimal strings. Getdata reads every control into a new array and hands it to
''' MisaNor.DisplayMemory. LoadData takes such an array, rejects it unless slot 112 holds "AA", and
''' pushes the slots back into the controls. SetFactoryDefaults builds a fixed array and sends it
''' through LoadData, so both loading paths share one parser. Both builders use the same layout:
''' slots 16–31 hold an address and tick-box pair per relay, 32–47 two timer values per relay, 48–55
''' one two-digit action code per relay. The event handlers keep relays 2–8 in step with relay 1
''' while the matching checkboxes are used.
''' </summary>
Public Class ControlPannel_02_01


    Public Sub SetFactoryDefaults()

        ' Indices run 0 to 300, so the array has 301 slots, the same size Getdata builds; LoadData
        ' only reads slots 16–55 and 112, so the size matters only for whoever later consumes the
        ' array.
        Dim FactoryData(300) As String
        For i = 0 To 300
            ' Every slot starts as "FF", so any slot not set below keeps that filler value,
            ' exactly as in Getdata.
            FactoryData(i) = "FF"
        Next
        ' The four header slots hold the same fixed values that Getdata writes, so a factory array
        ' and a captured array differ only in the relay slots.
        FactoryData(0) = "02"
        FactoryData(1) = "30"
        FactoryData(2) = "34"
        FactoryData(3) = "20"
        ' Even slots from 16 to 30 hold relay N's bank address plus one, and LoadData subtracts
        ' one, so "01" loads as address 0 for every relay; odd slots from 17 to 31 hold the
        ' tick-box status, so factory values "01" through "08" give boxes 1–8 the statuses 1
        ' through 8.
        FactoryData(16) = "01"
        FactoryData(17) = "01"
        FactoryData(18) = "01"
        FactoryData(19) = "02"
        FactoryData(20) = "01"
        FactoryData(21) = "03"
        FactoryData(22) = "01"
        FactoryData(23) = "04"
        FactoryData(24) = "01"
        FactoryData(25) = "05"
        FactoryData(26) = "01"
        FactoryData(27) = "06"
        FactoryData(28) = "01"
        FactoryData(29) = "07"
        FactoryData(30) = "01"
        FactoryData(31) = "08"
        FactoryData(32) = "01"
        ' Slots 32–39 are the startup timer values, parsed by LoadData with Convert.ToInt32(…,
        ' 16), so "01" sets each SetGetTime to 1.
        FactoryData(33) = "01"
        FactoryData(34) = "01"
        FactoryData(35) = "01"
        FactoryData(36) = "01"
        FactoryData(37) = "01"
        FactoryData(38) = "01"
        FactoryData(39) = "01"
        ' Slots 40–47 are the running timer values; "3C" parses as 3×16 + 12 = 60 for every relay.
        FactoryData(40) = "3C"
        FactoryData(41) = "3C"
        FactoryData(42) = "3C"
        FactoryData(43) = "3C"
        FactoryData(44) = "3C"
        FactoryData(45) = "3C"
        FactoryData(46) = "3C"
        FactoryData(47) = "3C"
        ' Slots 48–55 are the per-relay action codes; "00" makes LoadData set NothingStatus on
        ' both the startup and the running control of every relay.
        FactoryData(48) = "00"
        FactoryData(49) = "00"
        FactoryData(50) = "00"
        FactoryData(51) = "00"
        FactoryData(52) = "00"
        FactoryData(53) = "00"
        FactoryData(54) = "00"
        FactoryData(55) = "00"
        ' Without this marker LoadData would return False and leave every control unchanged.
        FactoryData(112) = "AA"
        ' The Boolean from LoadData is ignored here; with slot 112 set just above, the marker
        ' check passes.
        LoadData(FactoryData)

    End Sub

    ''' <summary>
    ''' Builds the array in the same layout that LoadData parses, so data produced here reloads into
    ''' the same control values, and always returns True.
    ''' </summary>
    Public Function Getdata() As Boolean
        Dim temp_Array(300) As String
        Dim temp_int As Integer
        Dim temp_Str As String

        ' Fills the array with "FF", matching the filler used by SetFactoryDefaults for slots the
        ' relays do not use.
        For i = 0 To 300
            temp_Array(i) = "FF"
        Next
        temp_Array(0) = "02"
        temp_Array(1) = "30"
        temp_Array(2) = "34"
        temp_Array(3) = "20"

        ' The control value is turned into a string and then added to 1, which converts it back to
        ' a number: a value of 3 becomes 4 and is written as "04". The +1 is undone by the -1 in
        ' LoadData. Values from 0 to 254 fit in two hex digits.
        temp_int = Relay1BankAddress.Value.ToString + 1
        temp_Array(16) = temp_int.ToString("X2")

        temp_int = Relay2BankAddress.Value.ToString + 1
        temp_Array(18) = temp_int.ToString("X2")

        temp_int = Relay3BankAddress.Value.ToString + 1
        temp_Array(20) = temp_int.ToString("X2")

        temp_int = Relay4BankAddress.Value.ToString + 1
        temp_Array(22) = temp_int.ToString("X2")

        temp_int = Relay5BankAddress.Value.ToString + 1
        temp_Array(24) = temp_int.ToString("X2")

        temp_int = Relay6BankAddress.Value.ToString + 1
        temp_Array(26) = temp_int.ToString("X2")

        temp_int = Relay7BankAddress.Value.ToString + 1
        temp_Array(28) = temp_int.ToString("X2")

        temp_int = Relay8BankAddress.Value.ToString + 1
        temp_Array(30) = temp_int.ToString("X2")

        ' Each tick-box status goes into the odd slot right after its relay's address slot, as two
        ' upper-case hex digits; for example a status of 10 is written as "0A".
        temp_Array(17) = _8WayTickBox1.Status.ToString("X2")
        temp_Array(19) = _8WayTickBox2.Status.ToString("X2")
        temp_Array(21) = _8WayTickBox3.Status.ToString("X2")
        temp_Array(23) = _8WayTickBox4.Status.ToString("X2")
        temp_Array(25) = _8WayTickBox5.Status.ToString("X2")
        temp_Array(27) = _8WayTickBox6.Status.ToString("X2")
        temp_Array(29) = _8WayTickBox7.Status.ToString("X2")
        temp_Array(31) = _8WayTickBox8.Status.ToString("X2")

        ' Startup timer values for relays 1–8 go into consecutive slots 32–39, in the same order
        ' LoadData reads them back.
        temp_Array(32) = Relay1StartupNoData.SetGetTime.ToString("X2")
        temp_Array(33) = Relay2StartupNoData.SetGetTime.ToString("X2")
        temp_Array(34) = Relay3StartupNoData.SetGetTime.ToString("X2")
        temp_Array(35) = Relay4StartupNoData.SetGetTime.ToString("X2")
        temp_Array(36) = Relay5StartupNoData.SetGetTime.ToString("X2")
        temp_Array(37) = Relay6StartupNoData.SetGetTime.ToString("X2")
        temp_Array(38) = Relay7StartupNoData.SetGetTime.ToString("X2")
        temp_Array(39) = Relay8StartupNoData.SetGetTime.ToString("X2")

        ' Running timer values use slots 40–47, following the startup block.
        temp_Array(40) = Relay1RunningNoData.SetGetTime.ToString("X2")
        temp_Array(41) = Relay2RunningNoData.SetGetTime.ToString("X2")
        temp_Array(42) = Relay3RunningNoData.SetGetTime.ToString("X2")
        temp_Array(43) = Relay4RunningNoData.SetGetTime.ToString("X2")
        temp_Array(44) = Relay5RunningNoData.SetGetTime.ToString("X2")
        temp_Array(45) = Relay6RunningNoData.SetGetTime.ToString("X2")
        temp_Array(46) = Relay7RunningNoData.SetGetTime.ToString("X2")
        temp_Array(47) = Relay8RunningNoData.SetGetTime.ToString("X2")

        'first nibble startup
        'second nibble when running
        If Relay1StartupNoData.NothingStatus = True Then
            ' The first digit is 0 when NothingStatus is set, 1 when OnStatus is set, and 2 in
            ' every other case, so a control with neither flag set is stored as 2.
            temp_Str = "0"
        Else
            If Relay1StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay1RunningNoData.NothingStatus = True Then
            ' Appending to temp_Str gives a two-character code; for example startup On with
            ' running Nothing gives "10".
            temp_Str += "0"
        Else
            If Relay1RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        ' temp_Str is reassigned, not appended, at the start of each relay block, so no digits
        ' carry over from the previous relay.
        temp_Array(48) = temp_Str

        If Relay2StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay2StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay2RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay2RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(49) = temp_Str

        If Relay3StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay3StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay3RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay3RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(50) = temp_Str

        If Relay4StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay4StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay4RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay4RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(51) = temp_Str


        If Relay5StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay5StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay5RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay5RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(52) = temp_Str


        If Relay6StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay6StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay6RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay6RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(53) = temp_Str

        If Relay7StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay7StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay7RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay7RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(54) = temp_Str

        If Relay8StartupNoData.NothingStatus = True Then
            temp_Str = "0"
        Else
            If Relay8StartupNoData.OnStatus = True Then
                temp_Str = "1"
            Else
                temp_Str = "2"
            End If
        End If
        If Relay8RunningNoData.NothingStatus = True Then
            temp_Str += "0"
        Else
            If Relay8RunningNoData.OnStatus = True Then
                temp_Str += "1"
            Else
                temp_Str += "2"
            End If
        End If
        temp_Array(55) = temp_Str


        ' The same marker that LoadData requires, so an array from here always passes its check.
        temp_Array(112) = "AA"
        ' The array is handed over whole; MisaNor is the only place this method sends its result.
        MisaNor.DisplayMemory = temp_Array
        ' No path returns False, so callers cannot use the return value to detect a problem.
        Return True

    End Function

    ''' <summary>
    ''' Expects at least 113 slots, with slots 16–47 holding hex text and slots 48–55 holding at
    ''' least two characters each. Anything else makes Convert.ToInt32 or Substring throw. Returns
    ''' False only when the marker is missing.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        ' Checked before any control is touched, so a rejected array leaves the form exactly as it
        ' was.
        If Data(112) <> "AA" Then
            Return False
        End If

        ' Relay 1 is set before relays 2–8. If the same-address checkbox is still checked, its
        ' ValueChanged handler copies this value to the others, and the lines below then overwrite
        ' them with the loaded values. "01" loads as 0, and the "FF" filler would load as 254.
        Relay1BankAddress.Value = Convert.ToInt32(Data(16), 16) - 1
        Relay2BankAddress.Value = Convert.ToInt32(Data(18), 16) - 1
        Relay3BankAddress.Value = Convert.ToInt32(Data(20), 16) - 1
        Relay4BankAddress.Value = Convert.ToInt32(Data(22), 16) - 1
        Relay5BankAddress.Value = Convert.ToInt32(Data(24), 16) - 1
        Relay6BankAddress.Value = Convert.ToInt32(Data(26), 16) - 1
        Relay7BankAddress.Value = Convert.ToInt32(Data(28), 16) - 1
        Relay8BankAddress.Value = Convert.ToInt32(Data(30), 16) - 1

        ' Odd slots 17–31 go straight into each Status with no offset, as the inverse of
        ' ToString("X2") in Getdata.
        _8WayTickBox1.Status = Convert.ToInt32(Data(17), 16)
        _8WayTickBox2.Status = Convert.ToInt32(Data(19), 16)
        _8WayTickBox3.Status = Convert.ToInt32(Data(21), 16)
        _8WayTickBox4.Status = Convert.ToInt32(Data(23), 16)
        _8WayTickBox5.Status = Convert.ToInt32(Data(25), 16)
        _8WayTickBox6.Status = Convert.ToInt32(Data(27), 16)
        _8WayTickBox7.Status = Convert.ToInt32(Data(29), 16)
        _8WayTickBox8.Status = Convert.ToInt32(Data(31), 16)

        ' Timer slots are parsed as base-16 numbers, so "3C" sets 60 and "0A" sets 10.
        Relay1StartupNoData.SetGetTime = Convert.ToInt32(Data(32), 16)
        Relay2StartupNoData.SetGetTime = Convert.ToInt32(Data(33), 16)
        Relay3StartupNoData.SetGetTime = Convert.ToInt32(Data(34), 16)
        Relay4StartupNoData.SetGetTime = Convert.ToInt32(Data(35), 16)
        Relay5StartupNoData.SetGetTime = Convert.ToInt32(Data(36), 16)
        Relay6StartupNoData.SetGetTime = Convert.ToInt32(Data(37), 16)
        Relay7StartupNoData.SetGetTime = Convert.ToInt32(Data(38), 16)
        Relay8StartupNoData.SetGetTime = Convert.ToInt32(Data(39), 16)

        Relay1RunningNoData.SetGetTime = Convert.ToInt32(Data(40), 16)
        Relay2RunningNoData.SetGetTime = Convert.ToInt32(Data(41), 16)
        Relay3RunningNoData.SetGetTime = Convert.ToInt32(Data(42), 16)
        Relay4RunningNoData.SetGetTime = Convert.ToInt32(Data(43), 16)
        Relay5RunningNoData.SetGetTime = Convert.ToInt32(Data(44), 16)
        Relay6RunningNoData.SetGetTime = Convert.ToInt32(Data(45), 16)
        Relay7RunningNoData.SetGetTime = Convert.ToInt32(Data(46), 16)
        Relay8RunningNoData.SetGetTime = Convert.ToInt32(Data(47), 16)

        ' The three checks on the same character are independent If blocks; only one can match,
        ' and a character other than 0, 1 or 2 sets nothing, so the control keeps its previous
        ' state.
        If Data(48).Substring(0, 1) = "0" Then
            Relay1StartupNoData.NothingStatus = True
        End If
        If Data(48).Substring(0, 1) = "1" Then
            Relay1StartupNoData.OnStatus = True
        End If
        If Data(48).Substring(0, 1) = "2" Then
            Relay1StartupNoData.OffStatus = True
        End If

        ' The second character sets the running control for the same relay. No flag is ever set to
        ' False here, so clearing the other two flags is left to the relay control itself.
        If Data(48).Substring(1, 1) = "0" Then
            Relay1RunningNoData.NothingStatus = True
        End If
        If Data(48).Substring(1, 1) = "1" Then
            Relay1RunningNoData.OnStatus = True
        End If
        If Data(48).Substring(1, 1) = "2" Then
            Relay1RunningNoData.OffStatus = True
        End If


        If Data(49).Substring(0, 1) = "0" Then
            Relay2StartupNoData.NothingStatus = True
        End If
        If Data(49).Substring(0, 1) = "1" Then
            Relay2StartupNoData.OnStatus = True
        End If
        If Data(49).Substring(0, 1) = "2" Then
            Relay2StartupNoData.OffStatus = True
        End If

        If Data(49).Substring(1, 1) = "0" Then
            Relay2RunningNoData.NothingStatus = True
        End If
        If Data(49).Substring(1, 1) = "1" Then
            Relay2RunningNoData.OnStatus = True
        End If
        If Data(49).Substring(1, 1) = "2" Then
            Relay2RunningNoData.OffStatus = True
        End If


        If Data(50).Substring(0, 1) = "0" Then
            Relay3StartupNoData.NothingStatus = True
        End If
        If Data(50).Substring(0, 1) = "1" Then
            Relay3StartupNoData.OnStatus = True
        End If
        If Data(50).Substring(0, 1) = "2" Then
            Relay3StartupNoData.OffStatus = True
        End If

        If Data(50).Substring(1, 1) = "0" Then
            Relay3RunningNoData.NothingStatus = True
        End If
        If Data(50).Substring(1, 1) = "1" Then
            Relay3RunningNoData.OnStatus = True
        End If
        If Data(50).Substring(1, 1) = "2" Then
            Relay3RunningNoData.OffStatus = True
        End If


        If Data(51).Substring(0, 1) = "0" Then
            Relay4StartupNoData.NothingStatus = True
        End If
        If Data(51).Substring(0, 1) = "1" Then
            Relay4StartupNoData.OnStatus = True
        End If
        If Data(51).Substring(0, 1) = "2" Then
            Relay4StartupNoData.OffStatus = True
        End If

        If Data(51).Substring(1, 1) = "0" Then
            Relay4RunningNoData.NothingStatus = True
        End If
        If Data(51).Substring(1, 1) = "1" Then
            Relay4RunningNoData.OnStatus = True
        End If
        If Data(51).Substring(1, 1) = "2" Then
            Relay4RunningNoData.OffStatus = True
        End If


        If Data(52).Substring(0, 1) = "0" Then
            Relay5StartupNoData.NothingStatus = True
        End If
        If Data(52).Substring(0, 1) = "1" Then
            Relay5StartupNoData.OnStatus = True
        End If
        If Data(52).Substring(0, 1) = "2" Then
            Relay5StartupNoData.OffStatus = True
        End If

        If Data(52).Substring(1, 1) = "0" Then
            Relay5RunningNoData.NothingStatus = True
        End If
        If Data(52).Substring(1, 1) = "1" Then
            Relay5RunningNoData.OnStatus = True
        End If
        If Data(52).Substring(1, 1) = "2" Then
            Relay5RunningNoData.OffStatus = True
        End If


        If Data(53).Substring(0, 1) = "0" Then
            Relay6StartupNoData.NothingStatus = True
        End If
        If Data(53).Substring(0, 1) = "1" Then
            Relay6StartupNoData.OnStatus = True
        End If
        If Data(53).Substring(0, 1) = "2" Then
            Relay6StartupNoData.OffStatus = True
        End If

        If Data(53).Substring(1, 1) = "0" Then
            Relay6RunningNoData.NothingStatus = True
        End If
        If Data(53).Substring(1, 1) = "1" Then
            Relay6RunningNoData.OnStatus = True
        End If
        If Data(53).Substring(1, 1) = "2" Then
            Relay6RunningNoData.OffStatus = True
        End If


        If Data(54).Substring(0, 1) = "0" Then
            Relay7StartupNoData.NothingStatus = True
        End If
        If Data(54).Substring(0, 1) = "1" Then
            Relay7StartupNoData.OnStatus = True
        End If
        If Data(54).Substring(0, 1) = "2" Then
            Relay7StartupNoData.OffStatus = True
        End If

        If Data(54).Substring(1, 1) = "0" Then
            Relay7RunningNoData.NothingStatus = True
        End If
        If Data(54).Substring(1, 1) = "1" Then
            Relay7RunningNoData.OnStatus = True
        End If
        If Data(54).Substring(1, 1) = "2" Then
            Relay7RunningNoData.OffStatus = True
        End If


        If Data(55).Substring(0, 1) = "0" Then
            Relay8StartupNoData.NothingStatus = True
        End If
        If Data(55).Substring(0, 1) = "1" Then
            Relay8StartupNoData.OnStatus = True
        End If
        If Data(55).Substring(0, 1) = "2" Then
            Relay8StartupNoData.OffStatus = True
        End If

        If Data(55).Substring(1, 1) = "0" Then
            Relay8RunningNoData.NothingStatus = True
        End If
        If Data(55).Substring(1, 1) = "1" Then
            Relay8RunningNoData.OnStatus = True
        End If
        If Data(55).Substring(1, 1) = "2" Then
            Relay8RunningNoData.OffStatus = True
        End If

        ' Setting the checkbox to False first means the CheckedChanged handler runs again even if
        ' the box was already checked, so controls 2–8 are re-enabled before the comparison below
        ' decides their state.
        AllRelaysUseSameBankAddress.Checked = False

        ' The chain of equal neighbours is true only when all eight addresses match, for example
        ' all 0 after a factory load.
        If Relay1BankAddress.Value = Relay2BankAddress.Value AndAlso _
            Relay2BankAddress.Value = Relay3BankAddress.Value AndAlso _
            Relay3BankAddress.Value = Relay4BankAddress.Value AndAlso _
            Relay4BankAddress.Value = Relay5BankAddress.Value AndAlso _
            Relay5BankAddress.Value = Relay6BankAddress.Value AndAlso _
            Relay6BankAddress.Value = Relay7BankAddress.Value AndAlso _
            Relay7BankAddress.Value = Relay8BankAddress.Value Then
            ' Checking the box runs its handler, which disables relays 2–8 and copies relay 1's
            ' value onto them; since all values are already equal, only the enabled state changes.
            AllRelaysUseSameBankAddress.Checked = True
        End If

        ' Reached for any array with the marker, even if some action characters matched nothing.
        Return True
    End Function

    ''' <summary>
    ''' While checked, relay 1's address is the only one that can be edited and the others follow
    ''' it. Unchecking only re-enables the controls and keeps whatever values they had.
    ''' </summary>
    Private Sub AllRelaysUseSameBankAddress_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllRelaysUseSameBankAddress.CheckedChanged
        If AllRelaysUseSameBankAddress.Checked Then
            Relay2BankAddress.Enabled = False
            Relay3BankAddress.Enabled = False
            Relay4BankAddress.Enabled = False
            Relay5BankAddress.Enabled = False
            Relay6BankAddress.Enabled = False
            Relay7BankAddress.Enabled = False
            Relay8BankAddress.Enabled = False

            ' The copy runs after the controls are disabled, so relays 2–8 start in step with
            ' relay 1 at the moment the box is ticked; later changes arrive through
            ' Relay1BankAddress_ValueChanged.
            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        Else
            ' Relay 1 is re-enabled as well, although this handler never disables it.
            Relay1BankAddress.Enabled = True
            Relay2BankAddress.Enabled = True
            Relay3BankAddress.Enabled = True
            Relay4BankAddress.Enabled = True
            Relay5BankAddress.Enabled = True
            Relay6BankAddress.Enabled = True
            Relay7BankAddress.Enabled = True
            Relay8BankAddress.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps relays 2–8 equal to relay 1 whenever the shared-address box is checked, including when
    ''' LoadData or SetFactoryDefaults change relay 1 in code.
    ''' </summary>
    Private Sub Relay1BankAddress_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay1BankAddress.ValueChanged
        ' With the box unchecked, a change to relay 1 affects only relay 1.
        If AllRelaysUseSameBankAddress.Checked Then
            Relay2BankAddress.Value = Relay1BankAddress.Value
            Relay3BankAddress.Value = Relay1BankAddress.Value
            Relay4BankAddress.Value = Relay1BankAddress.Value
            Relay5BankAddress.Value = Relay1BankAddress.Value
            Relay6BankAddress.Value = Relay1BankAddress.Value
            Relay7BankAddress.Value = Relay1BankAddress.Value
            Relay8BankAddress.Value = Relay1BankAddress.Value
        End If
    End Sub

    ''' <summary>
    ''' Copies relay 1's startup On, Off and Nothing boxes and its time selection onto relays 2–8
    ''' and disables them, then clears its own checkbox.
    ''' </summary>
    Private Sub LossOfDataAtStartupMatchOutput1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LossOfDataAtStartupMatchOutput1.CheckedChanged
        If LossOfDataAtStartupMatchOutput1.Checked Then
            Relay2StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay2StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay2StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            ' The time is copied by list position, so it gives the same setting only if every
            ' relay's ComboBox_Time lists the same items in the same order.
            Relay2StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            ' Each relay is disabled only after its values are copied.
            Relay2StartupNoData.Enabled = False

            Relay3StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay3StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay3StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay3StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay3StartupNoData.Enabled = False

            Relay4StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay4StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay4StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay4StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay4StartupNoData.Enabled = False

            Relay5StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay5StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay5StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay5StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay5StartupNoData.Enabled = False

            Relay6StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay6StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay6StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay6StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay6StartupNoData.Enabled = False

            Relay7StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay7StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay7StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay7StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay7StartupNoData.Enabled = False

            Relay8StartupNoData.chkOn.Checked = Relay1StartupNoData.chkOn.Checked
            Relay8StartupNoData.chkOff.Checked = Relay1StartupNoData.chkOff.Checked
            Relay8StartupNoData.chkNothing.Checked = Relay1StartupNoData.chkNothing.Checked
            Relay8StartupNoData.ComboBox_Time.SelectedIndex = Relay1StartupNoData.ComboBox_Time.SelectedIndex
            Relay8StartupNoData.Enabled = False
        Else
            ' Runs when the box is cleared, including the clear at the end of this handler, so the
            ' relays disabled above become editable again.
            Relay2StartupNoData.Enabled = True
            Relay3StartupNoData.Enabled = True
            Relay4StartupNoData.Enabled = True
            Relay5StartupNoData.Enabled = True
            Relay6StartupNoData.Enabled = True
            Relay7StartupNoData.Enabled = True
            Relay8StartupNoData.Enabled = True
        End If

        ' Clearing the box raises CheckedChanged again and takes the Else branch, so checking it
        ' works as a one-time copy: relays 2–8 receive relay 1's startup settings and end up
        ' enabled again.
        LossOfDataAtStartupMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Same one-time copy as the startup handler, applied to the running controls: relay 1's On,
    ''' Off, Nothing and time index are copied to relays 2–8.
    ''' </summary>
    Private Sub LossOfDataWhenRunningMatchOutput1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LossOfDataWhenRunningMatchOutput1.CheckedChanged
        If LossOfDataWhenRunningMatchOutput1.Checked Then
            Relay2RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay2RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay2RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay2RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay2RunningNoData.Enabled = False

            Relay3RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay3RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay3RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay3RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay3RunningNoData.Enabled = False

            Relay4RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay4RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay4RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay4RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay4RunningNoData.Enabled = False

            Relay5RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay5RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay5RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay5RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay5RunningNoData.Enabled = False

            Relay6RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay6RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay6RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay6RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay6RunningNoData.Enabled = False

            Relay7RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay7RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay7RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay7RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay7RunningNoData.Enabled = False

            Relay8RunningNoData.chkOn.Checked = Relay1RunningNoData.chkOn.Checked
            Relay8RunningNoData.chkOff.Checked = Relay1RunningNoData.chkOff.Checked
            Relay8RunningNoData.chkNothing.Checked = Relay1RunningNoData.chkNothing.Checked
            Relay8RunningNoData.ComboBox_Time.SelectedIndex = Relay1RunningNoData.ComboBox_Time.SelectedIndex
            Relay8RunningNoData.Enabled = False
        Else
            Relay2RunningNoData.Enabled = True
            Relay3RunningNoData.Enabled = True
            Relay4RunningNoData.Enabled = True
            Relay5RunningNoData.Enabled = True
            Relay6RunningNoData.Enabled = True
            Relay7RunningNoData.Enabled = True
            Relay8RunningNoData.Enabled = True
        End If
        ' Clearing the box re-enters this handler through the Else branch, which re-enables relays
        ' 2–8 after the copy.
        LossOfDataWhenRunningMatchOutput1.Checked = False
    End Sub

    ''' <summary>
    ''' Runs when relay 1's startup control loads and sets HideText on all sixteen timer controls,
    ''' both the startup and running sets, not only on the one that raised the event.
    ''' </summary>
    Private Sub Relay1StartupNoData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1StartupNoData.Load
        Relay1StartupNoData.HideText = True
        Relay2StartupNoData.HideText = True
        Relay3StartupNoData.HideText = True
        Relay4StartupNoData.HideText = True
        Relay5StartupNoData.HideText = True
        Relay6StartupNoData.HideText = True
        Relay7StartupNoData.HideText = True
        Relay8StartupNoData.HideText = True
        Relay1RunningNoData.HideText = True
        Relay2RunningNoData.HideText = True
        Relay3RunningNoData.HideText = True
        Relay4RunningNoData.HideText = True
        Relay5RunningNoData.HideText = True
        Relay6RunningNoData.HideText = True
        Relay7RunningNoData.HideText = True
        Relay8RunningNoData.HideText = True
    End Sub
End Class
