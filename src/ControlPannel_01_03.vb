''' <summary>
''' Moves a 128-slot image of two-character hex strings between this settings screen and
''' MisaNor.DisplayMemory for one dimming device with eight channels. SetFactoryDefaults builds the
''' baseline image. GetData starts from that baseline, writes the output type, the eight 16-bit
''' channel addresses and the per-channel minimum and maximum codes into fixed slots, and stores the
''' result. LoadData reads the same slots back into the controls and the per-channel min/max fields.
''' The sequential-address checkbox and the first address control share state through their event
''' handlers, which keep addresses 2 to 8 at address 1 plus an offset, capped at 144.
''' </summary>
Public Class ControlPannel_01_03
    ''' <summary>
    ''' Per-channel minimum codes, kept as raw two-character hex strings; LoadData overwrites them
    ''' from slots 32 to 39, and "00" holds until then.
    ''' </summary>
    Private strChan1Min As String = "00"
    Private strChan2Min As String = "00"
    Private strChan3Min As String = "00"
    Private strChan4Min As String = "00"
    Private strChan5Min As String = "00"
    Private strChan6Min As String = "00"
    Private strChan7Min As String = "00"
    Private strChan8Min As String = "00"

    ''' <summary>
    ''' Per-channel maximum codes, filled by LoadData from slots 40 to 47; "FF" holds until then.
    ''' </summary>
    Private strChan1Max As String = "FF"
    Private strChan2Max As String = "FF"
    Private strChan3Max As String = "FF"
    Private strChan4Max As String = "FF"
    Private strChan5Max As String = "FF"
    Private strChan6Max As String = "FF"
    Private strChan7Max As String = "FF"
    Private strChan8Max As String = "FF"

    ''' <summary>
    ''' Expects Data to have at least 48 entries of hex text. It returns True whenever it finishes,
    ''' and a bad entry throws rather than returning False.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean

        Dim strDataGroup As String

        Dim tmpInt16 As Int16

        'load output type
        strDataGroup = Data(13)
        ' Any value other than "00" in slot 13, including "FF", selects DALI.
        If strDataGroup = "00" Then
            rbDSI.Checked = True
        Else
            rbDALI.Checked = True
        End If

        'load channel address
        strDataGroup = Data(16) & Data(17)
        ' Each address spans two slots, high byte first; for example "00" and "05" join to "0005",
        ' which parses to 5. A non-hex entry makes Convert.ToInt16 throw, and a value outside the
        ' control's Minimum and Maximum throws when it is assigned to Value.
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        ' Address 1 is set first. If the checkbox is still checked from an earlier load, its
        ' ValueChanged handler rewrites addresses 2 to 8, but the assignments below replace them
        ' with the loaded values.
        nudAddress1.Value = tmpInt16
        strDataGroup = Data(18) & Data(19)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress2.Value = tmpInt16
        strDataGroup = Data(20) & Data(21)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress3.Value = tmpInt16
        strDataGroup = Data(22) & Data(23)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress4.Value = tmpInt16
        strDataGroup = Data(24) & Data(25)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress5.Value = tmpInt16
        strDataGroup = Data(26) & Data(27)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress6.Value = tmpInt16
        strDataGroup = Data(28) & Data(29)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress7.Value = tmpInt16
        strDataGroup = Data(30) & Data(31)
        tmpInt16 = Convert.ToInt16(strDataGroup, 16)
        nudAddress8.Value = tmpInt16

        ' Clearing the box first fires its handler and re-enables addresses 2 to 8 if it was
        ' checked, so a non-sequential load leaves every field editable.
        chkSequentialAddress.Checked = False
        ' Each address must be one more than the previous, e.g. 10, 11, ... 17. Only then is the
        ' box checked, which fires its handler to disable addresses 2 to 8 and recompute them from
        ' address 1; values at or below 144 come out unchanged.
        If nudAddress2.Value = nudAddress1.Value + 1 Then
            If nudAddress3.Value = nudAddress2.Value + 1 Then
                If nudAddress4.Value = nudAddress3.Value + 1 Then
                    If nudAddress5.Value = nudAddress4.Value + 1 Then
                        If nudAddress6.Value = nudAddress5.Value + 1 Then
                            If nudAddress7.Value = nudAddress6.Value + 1 Then
                                If nudAddress8.Value = nudAddress7.Value + 1 Then
                                    'all channel address in sequence
                                    chkSequentialAddress.Checked = True
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        'load pixel codes
        strChan1Min = Data(32)
        strChan2Min = Data(33)
        strChan3Min = Data(34)
        strChan4Min = Data(35)
        strChan5Min = Data(36)
        strChan6Min = Data(37)
        strChan7Min = Data(38)
        strChan8Min = Data(39)

        ' Slots 40 to 47 hold the maximum codes. Like the minimums, they are copied as text
        ' without parsing or range checks.
        strChan1Max = Data(40)
        strChan2Max = Data(41)
        strChan3Max = Data(42)
        strChan4Max = Data(43)
        strChan5Max = Data(44)
        strChan6Max = Data(45)
        strChan7Max = Data(46)
        strChan8Max = Data(47)

        'loading data was successful
        Return (True)

    End Function

    ''' <summary>
    ''' Builds a full 128-entry image from the factory defaults plus this panel's settings and
    ''' stores it in MisaNor.DisplayMemory. It always returns True.
    ''' </summary>
    Public Function GetData() As Boolean

        Dim strData() As String
        Dim strDataGroup As String

        Dim tmpInt16 As Int16

        ' The ReDim is replaced at once by the array SetFactoryDefaults returns, so every slot
        ' this method does not write keeps its factory value.
        ReDim strData(127)
        strData = SetFactoryDefaults(False, False, False, False, False)

        'location of output type
        If rbDSI.Checked Then
            ' Slot 13 is the only place the DSI/DALI choice is stored; LoadData reads "00" back as
            ' DSI.
            strData(13) = "00"
        Else
            strData(13) = "01"
        End If

        'location of channel address
        tmpInt16 = Convert.ToInt16(nudAddress1.Value)
        ' X4 gives four uppercase hex digits, split high byte first into two slots; for example
        ' 300 becomes "012C", stored as "01" and "2C". A control value above 32767 would make
        ' Convert.ToInt16 throw an overflow.
        strDataGroup = tmpInt16.ToString("X4")
        strData(16) = strDataGroup.Substring(0, 2)
        strData(17) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress2.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(18) = strDataGroup.Substring(0, 2)
        strData(19) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress3.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(20) = strDataGroup.Substring(0, 2)
        strData(21) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress4.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(22) = strDataGroup.Substring(0, 2)
        strData(23) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress5.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(24) = strDataGroup.Substring(0, 2)
        strData(25) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress6.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(26) = strDataGroup.Substring(0, 2)
        strData(27) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress7.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(28) = strDataGroup.Substring(0, 2)
        strData(29) = strDataGroup.Substring(2, 2)
        tmpInt16 = Convert.ToInt16(nudAddress8.Value)
        strDataGroup = tmpInt16.ToString("X4")
        strData(30) = strDataGroup.Substring(0, 2)
        strData(31) = strDataGroup.Substring(2, 2)

        'location of pixel codes
        Dim strTemp01, strTemp02 As String
        ' Minimum codes depend only on the output type, "00" for DSI and "7F" for DALI, and are
        ' the same for all eight channels.
        If rbDSI.Checked Then
            strTemp01 = "00"
        Else
            strTemp01 = "7F" 'DALI Min
        End If
        strData(32) = strTemp01
        strData(33) = strTemp01
        strData(34) = strTemp01
        strData(35) = strTemp01
        strData(36) = strTemp01
        strData(37) = strTemp01
        strData(38) = strTemp01
        strData(39) = strTemp01

        ' Every channel maximum is "FF", whatever the output type.
        strTemp02 = "FF" 'DALI Max
        strData(40) = strTemp02
        strData(41) = strTemp02
        strData(42) = strTemp02
        strData(43) = strTemp02
        strData(44) = strTemp02
        strData(45) = strTemp02
        strData(46) = strTemp02
        strData(47) = strTemp02

        'checksums
        strData(112) = "AA"

        'save data
        MisaNor.DisplayMemory = strData

        'process was successful
        Return (True)

    End Function

    ''' <summary>
    ''' Returns a new 128-entry string array typed as Array, so GetData can take it as its starting
    ''' image.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, _
                        ByVal bolRelay As Boolean, ByVal bolDSI As Boolean, ByVal bolQuad As Boolean, ByVal bolTwin As Boolean) As Array
        Dim intCounter As Integer
        Dim strData() As String

        ReDim strData(127)
        ' Pre-filling with "FF" gives every slot not listed below a defined value, such as slots 4
        ' to 10, 49 to 111 and 113 to 127.
        For intCounter = 0 To 127
            strData(intCounter) = "FF"
        Next

        strData(0) = "01" 'Protocol Main Version
        strData(1) = "30" 'Protocol Sub Version
        strData(2) = "33" 'Max quater socket
        strData(3) = "20" 'Max phidget sockets

        strData(11) = "FF" 'Module availability
        strData(12) = "01" 'Module amount

        'Dim Device 01
        strData(13) = "00" 'Dim Output type
        strData(14) = "01" 'Num channels
        strData(15) = "01" 'Lamp Type: incandescent

        'DSI address
        strData(16) = "00" 'Low channel address, primary
        ' Default addresses run 1 to 8, stored as 0001 to 0008 high byte first, so LoadData on a
        ' default image checks the sequential box.
        strData(17) = "01"
        strData(18) = "00" 'Low channel address, primary
        strData(19) = "02"
        strData(20) = "00" 'Low channel address, primary
        strData(21) = "03"
        strData(22) = "00" 'Low channel address, primary
        strData(23) = "04"
        strData(24) = "00" 'Low channel address, primary
        strData(25) = "05"
        strData(26) = "00" 'Low channel address, primary
        strData(27) = "06"
        strData(28) = "00" 'Low channel address, primary
        strData(29) = "07"
        strData(30) = "00" 'Low channel address, primary
        strData(31) = "08"

        'DSI min max
        strData(32) = "00" 'channel 01 min
        strData(33) = "00" 'channel 02 min
        strData(34) = "00" 'channel 03 min
        strData(35) = "00" 'channel 04 min
        strData(36) = "00" 'channel 05 min
        strData(37) = "00" 'channel 06 min
        strData(38) = "00" 'channel 07 min
        strData(39) = "00" 'channel 08 min

        strData(40) = "FF" 'channel 01 max
        strData(41) = "FF" 'channel 02 max
        strData(42) = "FF" 'channel 03 max
        strData(43) = "FF" 'channel 04 max
        strData(44) = "FF" 'channel 05 max
        strData(45) = "FF" 'channel 06 max
        strData(46) = "FF" 'channel 07 max
        strData(47) = "FF" 'channel 08 max

        'Location of starting address
        strData(48) = "06"

        'Clear check bytes
        strData(112) = "AA"

        Return (strData)

    End Function

    ''' <summary>
    ''' Checking the box locks addresses 2 to 8 and sets each one to address 1 plus its offset,
    ''' capped at 144; for example, address 1 = 140 gives 141, 142, 143, 144, 144, 144, 144.
    ''' Unchecking only re-enables the fields and keeps their current values.
    ''' </summary>
    Private Sub chkSequentialAddress_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSequentialAddress.CheckedChanged

        If chkSequentialAddress.Checked Then
            'disable these fields
            nudAddress2.Enabled = False
            nudAddress3.Enabled = False
            nudAddress4.Enabled = False
            nudAddress5.Enabled = False
            nudAddress6.Enabled = False
            nudAddress7.Enabled = False
            nudAddress8.Enabled = False
            'populate these fields based on nudAddress1
            If nudAddress1.Value > 143 Then
                nudAddress2.Value = 144
            Else
                nudAddress2.Value = nudAddress1.Value + 1
            End If
            If nudAddress1.Value > 142 Then
                nudAddress3.Value = 144
            Else
                nudAddress3.Value = nudAddress1.Value + 2
            End If
            If nudAddress1.Value > 141 Then
                nudAddress4.Value = 144
            Else
                nudAddress4.Value = nudAddress1.Value + 3
            End If
            If nudAddress1.Value > 140 Then
                nudAddress5.Value = 144
            Else
                nudAddress5.Value = nudAddress1.Value + 4
            End If
            If nudAddress1.Value > 139 Then
                nudAddress6.Value = 144
            Else
                nudAddress6.Value = nudAddress1.Value + 5
            End If
            If nudAddress1.Value > 138 Then
                nudAddress7.Value = 144
            Else
                nudAddress7.Value = nudAddress1.Value + 6
            End If
            If nudAddress1.Value > 137 Then
                nudAddress8.Value = 144
            Else
                nudAddress8.Value = nudAddress1.Value + 7
            End If

        Else
            'enable these fields
            nudAddress2.Enabled = True
            nudAddress3.Enabled = True
            nudAddress4.Enabled = True
            nudAddress5.Enabled = True
            nudAddress6.Enabled = True
            nudAddress7.Enabled = True
            nudAddress8.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' While the box is checked, addresses 2 to 8 follow address 1 with the same 144 cap. When it
    ''' is unchecked, address 1 changes on its own.
    ''' </summary>
    Private Sub nudAddress1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudAddress1.ValueChanged

        If chkSequentialAddress.Checked Then
            nudAddress2.Value = Math.Min(nudAddress1.Value + 1, 144D)
            nudAddress3.Value = Math.Min(nudAddress1.Value + 2, 144D)
            nudAddress4.Value = Math.Min(nudAddress1.Value + 3, 144D)
            nudAddress5.Value = Math.Min(nudAddress1.Value + 4, 144D)
            nudAddress6.Value = Math.Min(nudAddress1.Value + 5, 144D)
            nudAddress7.Value = Math.Min(nudAddress1.Value + 6, 144D)
            nudAddress8.Value = Math.Min(nudAddress1.Value + 7, 144D)
        End If

    End Sub

End Class
