''' <summary>
''' Edits an eight-channel configuration held as a 128-entry array of two-character hex strings.
''' LoadData fills the controls from such an array. GetData rebuilds one from SetFactoryDefaults
''' plus the controls and assigns it to MisaNor.DisplayMemory. Entry 13 selects DSI or DALI output,
''' entries 16–31 hold eight 16-bit addresses as high/low pairs, 32–39 the minimum levels and 40–47
''' the maximum levels. The scroll handlers keep each channel's maximum at least 30 above its
''' minimum and, while chkAllLevelsSame is unchecked, copy a moved level to all eight channels.
''' Three preset boxes per channel mirror whether the channel sits at exactly 0, 86 or 126 up to
''' 255; UpdateDimmingRangeCheckBoxes re-derives them after changes, and bolSyncingPresets keeps
''' that refresh from spreading a preset across channels.
''' </summary>
Public Class ControlPannel_01_03b
#Region " Variable Declaration "

    ''' <summary>
    ''' LoadData stores each channel's minimum byte here exactly as read, two hex characters such as
    ''' "56"; the "00" start value matches the factory minimum written by SetFactoryDefaults.
    ''' </summary>
    Dim strChan1Min As String = "00"
    Dim strChan2Min As String = "00"
    Dim strChan3Min As String = "00"
    Dim strChan4Min As String = "00"
    Dim strChan5Min As String = "00"
    Dim strChan6Min As String = "00"
    Dim strChan7Min As String = "00"
    Dim strChan8Min As String = "00"

    ''' <summary>
    ''' Maximum bytes for channels 1–8, filled by LoadData from entries 40–47; the "FF" start value
    ''' matches the factory maximum in SetFactoryDefaults.
    ''' </summary>
    Dim strChan1Max As String = "FF"
    Dim strChan2Max As String = "FF"
    Dim strChan3Max As String = "FF"
    Dim strChan4Max As String = "FF"
    Dim strChan5Max As String = "FF"
    Dim strChan6Max As String = "FF"
    Dim strChan7Max As String = "FF"
    Dim strChan8Max As String = "FF"

    ''' <summary>
    ''' True while UpdateDimmingRangeCheckBoxes is setting preset boxes from the current levels.
    ''' </summary>
    Dim bolSyncingPresets As Boolean = False
#End Region

#Region " User Control Utilities "

    ''' <summary>
    ''' Reads a hex-string array in the layout SetFactoryDefaults builds and pushes it into the
    ''' controls, always returning True. A malformed hex entry, or a value outside a control's
    ''' Minimum..Maximum, raises an exception from Convert or the control instead of returning
    ''' False. The output type is applied first because checking rbDSI resets every slider to 0..255
    ''' through rbDSI_CheckedChanged, and the levels loaded further down must overwrite that reset.
    ''' The preset boxes are not refreshed here.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean

        'Get Output Type
        If Data(13) = "00" Then
            Me.rbDSI.Checked = True
        Else
            ' Any value other than "00" in entry 13, such as the "01" that GetData writes, selects
            ' DALI.
            Me.rbDALI.Checked = True
        End If

        'Get Address
        Dim intAdd As Int16
        ' Each address is two entries, high byte then low, joined into four hex digits: "00" and
        ' "11" give "0011", which parses to 17. If chkSequentialAddress is still ticked, setting
        ' nudAddress1 rewrites addresses 2–8 through its ValueChanged handler, but the lines below
        ' overwrite them with the stored values.
        intAdd = Convert.ToInt16(Data(16) & Data(17), 16)
        Me.nudAddress1.Value = intAdd
        intAdd = Convert.ToInt16(Data(18) & Data(19), 16)
        Me.nudAddress2.Value = intAdd
        intAdd = Convert.ToInt16(Data(20) & Data(21), 16)
        Me.nudAddress3.Value = intAdd
        intAdd = Convert.ToInt16(Data(22) & Data(23), 16)
        Me.nudAddress4.Value = intAdd
        intAdd = Convert.ToInt16(Data(24) & Data(25), 16)
        Me.nudAddress5.Value = intAdd
        intAdd = Convert.ToInt16(Data(26) & Data(27), 16)
        Me.nudAddress6.Value = intAdd
        intAdd = Convert.ToInt16(Data(28) & Data(29), 16)
        Me.nudAddress7.Value = intAdd
        intAdd = Convert.ToInt16(Data(30) & Data(31), 16)
        Me.nudAddress8.Value = intAdd

        'Check to See if Sequential addresses are selected
        Me.chkSequentialAddress.Checked = False
        ' The box is cleared first and ticked again only when addresses 2–8 each follow the
        ' previous by one, e.g. 5, 6 … 12. Ticking it runs chkSequentialAddress_CheckedChanged,
        ' which disables addresses 2–8 and recomputes them from address 1. A loaded run is left
        ' unchanged unless it goes past 144.
        If Me.nudAddress2.Value = Me.nudAddress1.Value + 1 AndAlso Me.nudAddress3.Value = Me.nudAddress2.Value + 1 AndAlso Me.nudAddress4.Value = Me.nudAddress3.Value + 1 _
        AndAlso Me.nudAddress5.Value = Me.nudAddress4.Value + 1 AndAlso Me.nudAddress6.Value = Me.nudAddress5.Value + 1 AndAlso Me.nudAddress7.Value = Me.nudAddress6.Value + 1 _
        AndAlso Me.nudAddress8.Value = Me.nudAddress7.Value + 1 Then Me.chkSequentialAddress.Checked = True


        ' Setting Value from code raises no Scroll event, so the 30-step gap and the linking
        ' between channels are not applied to loaded levels, and each label must be written by
        ' hand. For example, "56" becomes 86 on the slider and the text "86" in the label.
        strChan1Min = Data(32)
        Me.hsbMin1.Value = Convert.ToInt16(strChan1Min, 16)
        Me.lblMin1.Text = Me.hsbMin1.Value

        strChan2Min = Data(33)
        Me.hsbMin2.Value = Convert.ToInt16(strChan2Min, 16)
        Me.lblMin2.Text = Me.hsbMin2.Value

        strChan3Min = Data(34)
        Me.hsbMin3.Value = Convert.ToInt16(strChan3Min, 16)
        Me.lblMin3.Text = Me.hsbMin3.Value

        strChan4Min = Data(35)
        Me.hsbMin4.Value = Convert.ToInt16(strChan4Min, 16)
        Me.lblMin4.Text = Me.hsbMin4.Value

        strChan5Min = Data(36)
        Me.hsbMin5.Value = Convert.ToInt16(strChan5Min, 16)
        Me.lblMin5.Text = Me.hsbMin5.Value

        strChan6Min = Data(37)
        Me.hsbMin6.Value = Convert.ToInt16(strChan6Min, 16)
        Me.lblMin6.Text = Me.hsbMin6.Value

        strChan7Min = Data(38)
        Me.hsbMin7.Value = Convert.ToInt16(strChan7Min, 16)
        Me.lblMin7.Text = Me.hsbMin7.Value

        strChan8Min = Data(39)
        Me.hsbMin8.Value = Convert.ToInt16(strChan8Min, 16)
        Me.lblMin8.Text = Me.hsbMin8.Value

        ' Maximum levels come from entries 40–47 in channel order and are loaded the same way, so
        ' "FF" appears as 255 on both slider and label.
        strChan1Max = Data(40)
        Me.hsbMax1.Value = Convert.ToInt16(strChan1Max, 16)
        Me.lblMax1.Text = Me.hsbMax1.Value

        strChan2Max = Data(41)
        Me.hsbMax2.Value = Convert.ToInt16(strChan2Max, 16)
        Me.lblMax2.Text = Me.hsbMax2.Value

        strChan3Max = Data(42)
        Me.hsbMax3.Value = Convert.ToInt16(strChan3Max, 16)
        Me.lblMax3.Text = Me.hsbMax3.Value

        strChan4Max = Data(43)
        Me.hsbMax4.Value = Convert.ToInt16(strChan4Max, 16)
        Me.lblMax4.Text = Me.hsbMax4.Value

        strChan5Max = Data(44)
        Me.hsbMax5.Value = Convert.ToInt16(strChan5Max, 16)
        Me.lblMax5.Text = Me.hsbMax5.Value

        strChan6Max = Data(45)
        Me.hsbMax6.Value = Convert.ToInt16(strChan6Max, 16)
        Me.lblMax6.Text = Me.hsbMax6.Value

        strChan7Max = Data(46)
        Me.hsbMax7.Value = Convert.ToInt16(strChan7Max, 16)
        Me.lblMax7.Text = Me.hsbMax7.Value

        strChan8Max = Data(47)
        Me.hsbMax8.Value = Convert.ToInt16(strChan8Max, 16)
        Me.lblMax8.Text = Me.hsbMax8.Value


        Return True

    End Function
    ''' <summary>
    ''' Builds the 128-entry array from the screen, assigns it to MisaNor.DisplayMemory and always
    ''' returns True. It starts from SetFactoryDefaults, so every entry not written here keeps its
    ''' factory value. It then overwrites the output type (13), the addresses (16–31), the levels
    ''' (32–47) and the marker at 112.
    ''' </summary>
    Public Function GetData() As Boolean

        'This code section will be used to save all the user input into the Display Memory Array
        Dim data(127) As String
        ' Replaces the array just declared with a fresh factory-default one.
        data = SetFactoryDefaults(False, False, False, False, False)

        ' Inverse of LoadData: DSI is written as "00" and DALI as "01".
        If rbDSI.Checked Then data(13) = "00" Else data(13) = "01"

        Dim intAdd As Int16

        intAdd = nudAddress1.Value
        ' X4 gives four upper-case hex digits, which are split into high and low entries. Address
        ' 17 gives "0011", so entry 16 becomes "00" and entry 17 becomes "11"; LoadData joins them
        ' back to 17.
        Dim strAdd As String = intAdd.ToString("X4")
        data(16) = strAdd.Substring(0, 2)
        data(17) = strAdd.Substring(2, 2)
        intAdd = nudAddress2.Value
        strAdd = intAdd.ToString("X4")
        data(18) = strAdd.Substring(0, 2)
        data(19) = strAdd.Substring(2, 2)
        intAdd = nudAddress3.Value
        strAdd = intAdd.ToString("X4")
        data(20) = strAdd.Substring(0, 2)
        data(21) = strAdd.Substring(2, 2)
        intAdd = nudAddress4.Value
        strAdd = intAdd.ToString("X4")
        data(22) = strAdd.Substring(0, 2)
        data(23) = strAdd.Substring(2, 2)
        intAdd = nudAddress5.Value
        strAdd = intAdd.ToString("X4")
        data(24) = strAdd.Substring(0, 2)
        data(25) = strAdd.Substring(2, 2)
        intAdd = nudAddress6.Value
        strAdd = intAdd.ToString("X4")
        data(26) = strAdd.Substring(0, 2)
        data(27) = strAdd.Substring(2, 2)
        intAdd = nudAddress7.Value
        strAdd = intAdd.ToString("X4")
        data(28) = strAdd.Substring(0, 2)
        data(29) = strAdd.Substring(2, 2)
        intAdd = nudAddress8.Value
        strAdd = intAdd.ToString("X4")
        data(30) = strAdd.Substring(0, 2)
        data(31) = strAdd.Substring(2, 2)

        ' Levels are taken from the labels, not the sliders, and the decimal text becomes two hex
        ' digits: a label of "86" is saved as "56", and 255 as "FF". A label that lags its slider
        ' is therefore what gets saved, and a value above 255 would give three digits.
        If Me.rbDSI.Checked Then
            'If DSI is checked then the Elements will be Min then Max starting at Element 32
            data(32) = Convert.ToInt16(Me.lblMin1.Text).ToString("X2")
            data(33) = Convert.ToInt16(Me.lblMin2.Text).ToString("X2")
            data(34) = Convert.ToInt16(Me.lblMin3.Text).ToString("X2")
            data(35) = Convert.ToInt16(Me.lblMin4.Text).ToString("X2")
            data(36) = Convert.ToInt16(Me.lblMin5.Text).ToString("X2")
            data(37) = Convert.ToInt16(Me.lblMin6.Text).ToString("X2")
            data(38) = Convert.ToInt16(Me.lblMin7.Text).ToString("X2")
            data(39) = Convert.ToInt16(Me.lblMin8.Text).ToString("X2")
            data(40) = Convert.ToInt16(Me.lblMax1.Text).ToString("X2")
            data(41) = Convert.ToInt16(Me.lblMax2.Text).ToString("X2")
            data(42) = Convert.ToInt16(Me.lblMax3.Text).ToString("X2")
            data(43) = Convert.ToInt16(Me.lblMax4.Text).ToString("X2")
            data(44) = Convert.ToInt16(Me.lblMax5.Text).ToString("X2")
            data(45) = Convert.ToInt16(Me.lblMax6.Text).ToString("X2")
            data(46) = Convert.ToInt16(Me.lblMax7.Text).ToString("X2")
            data(47) = Convert.ToInt16(Me.lblMax8.Text).ToString("X2")


        Else 'Dali
            ' The DALI branch fills the same entries 32–47 from the same labels in the same order
            ' and encoding.
            data(32) = Convert.ToInt16(Me.lblMin1.Text).ToString("X2")
            data(33) = Convert.ToInt16(Me.lblMin2.Text).ToString("X2")
            data(34) = Convert.ToInt16(Me.lblMin3.Text).ToString("X2")
            data(35) = Convert.ToInt16(Me.lblMin4.Text).ToString("X2")
            data(36) = Convert.ToInt16(Me.lblMin5.Text).ToString("X2")
            data(37) = Convert.ToInt16(Me.lblMin6.Text).ToString("X2")
            data(38) = Convert.ToInt16(Me.lblMin7.Text).ToString("X2")
            data(39) = Convert.ToInt16(Me.lblMin8.Text).ToString("X2")
            data(40) = Convert.ToInt16(Me.lblMax1.Text).ToString("X2")
            data(41) = Convert.ToInt16(Me.lblMax2.Text).ToString("X2")
            data(42) = Convert.ToInt16(Me.lblMax3.Text).ToString("X2")
            data(43) = Convert.ToInt16(Me.lblMax4.Text).ToString("X2")
            data(44) = Convert.ToInt16(Me.lblMax5.Text).ToString("X2")
            data(45) = Convert.ToInt16(Me.lblMax6.Text).ToString("X2")
            data(46) = Convert.ToInt16(Me.lblMax7.Text).ToString("X2")
            data(47) = Convert.ToInt16(Me.lblMax8.Text).ToString("X2")

        End If

        ' Reasserts the "AA" marker at entry 112 that SetFactoryDefaults already placed.
        data(112) = "AA"

        ' Hands the finished array to the DisplayMemory property of the MisaNor default form
        ' instance through My.Forms; the Boolean result carries nothing else.
        My.Forms.MisaNor.DisplayMemory = data
        Return True
    End Function
    ''' <summary>
    ''' Returns a fresh 128-entry String array, typed As Array, and never touches the controls.
    ''' Every entry starts as "FF", and then the header, the output type, addresses 1 to 8 and full
    ''' 0..255 level ranges are written over it.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, ByVal bolRelay As Boolean, ByVal bolDSI As Boolean, ByVal bolQuad As Boolean, ByVal bolTwin As Boolean) As Array

        Dim data(127) As String

        Dim intCounter As Integer = 0
        ' Counts 0 through 127, exactly the bounds of data(127), so no entry is left Nothing.
        ' Entries not named below (4–10, 49–111 and 113–127) keep this "FF".
        Do Until intCounter = 128
            data(intCounter) = "FF"
            intCounter = intCounter + 1
        Loop

        data(0) = "01" '<Area>
        data(1) = "30" '0
        data(2) = "33" '3
        data(3) = "62" 'b
        data(11) = "FF"
        data(12) = "01"
        data(13) = "00" '<Comm Type>
        data(14) = "01"
        data(15) = "01" '<Purpose>
        ' Default addresses run 1 to 8 as high/low pairs, the same run that
        ' chkSequentialAddress_CheckedChanged produces from address 1.
        data(16) = "00" '<Add 1 Hi>
        data(17) = "01" '<Add 1 Lo>
        data(18) = "00" '<Add 2 Hi>
        data(19) = "02" '<Add 2 Lo>
        data(20) = "00" '<Add 3 Hi>
        data(21) = "03" '<Add 3 Lo>
        data(22) = "00" '<Add 4 Hi>
        data(23) = "04" '<Add 4 Lo>
        data(24) = "00" '<Add 5 Hi>
        data(25) = "05" '<Add 5 Lo>
        data(26) = "00" '<Add 6 Hi>
        data(27) = "06" '<Add 6 Lo>
        data(28) = "00" '<Add 7 Hi>
        data(29) = "07" '<Add 7 Lo>
        data(30) = "00" '<Add 8 Hi>
        data(31) = "08" '<Add 8 Lo>

        'Minimum and Maximum levels
        data(32) = "00" '<Min line 1>
        data(33) = "00" '<Min line 2>
        data(34) = "00" '<Min line 3>
        data(35) = "00" '<Min line 4>
        data(36) = "00" '<Min line 5>
        data(37) = "00" '<Min line 6>
        data(38) = "00" '<Min line 7>
        data(39) = "00" '<Min line 8>
        ' Maximums of "FF" (255) with minimums of "00" give every channel the 0..255 range, which
        ' UpdateDimmingRangeCheckBoxes shows by ticking the chk_0Per boxes.
        data(40) = "FF" '<Max line 1>
        data(41) = "FF" '<Max line 2>
        data(42) = "FF" '<Max line 3>
        data(43) = "FF" '<Max line 4>
        data(44) = "FF" '<Max line 5>
        data(45) = "FF" '<Max line 6>
        data(46) = "FF" '<Max line 7>
        data(47) = "FF" '<Max line 8>

        data(48) = "06"

        data(112) = "AA" 'terminator

        ' GetData stores this in a String array, relying on the implicit conversion from Array.
        Return data

    End Function
#End Region

#Region " Control Events "
    ''' <summary>
    ''' Ticking the box locks addresses 2–8 and derives them from address 1; unticking only
    ''' re-enables them and leaves their values as they are. Each derived address is capped at 144,
    ''' and each threshold is 144 minus its offset, from 143 for address 2 down to 137 for address
    ''' 8. With address 1 at 140, addresses 2–4 become 141–143 and addresses 5–8 all become 144.
    ''' </summary>
    Private Sub chkSequentialAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSequentialAddress.CheckedChanged
        If Me.chkSequentialAddress.Checked = True Then
            Me.nudAddress2.Enabled = False
            Me.nudAddress3.Enabled = False
            Me.nudAddress4.Enabled = False
            Me.nudAddress5.Enabled = False
            Me.nudAddress6.Enabled = False
            Me.nudAddress7.Enabled = False
            Me.nudAddress8.Enabled = False

            'Check to make sure the Channel 1 andress number is not so high that it is going to cause a problem
            If Me.nudAddress1.Value > 143 Then
                Me.nudAddress2.Value = 144
            Else
                Me.nudAddress2.Value = Me.nudAddress1.Value + 1
            End If
            If Me.nudAddress1.Value > 142 Then
                Me.nudAddress3.Value = 144
            Else
                Me.nudAddress3.Value = Me.nudAddress1.Value + 2
            End If
            If Me.nudAddress1.Value > 141 Then
                Me.nudAddress4.Value = 144
            Else
                Me.nudAddress4.Value = Me.nudAddress1.Value + 3
            End If
            If Me.nudAddress1.Value > 140 Then
                Me.nudAddress5.Value = 144
            Else
                Me.nudAddress5.Value = Me.nudAddress1.Value + 4
            End If
            If Me.nudAddress1.Value > 139 Then
                Me.nudAddress6.Value = 144
            Else
                Me.nudAddress6.Value = Me.nudAddress1.Value + 5
            End If
            If Me.nudAddress1.Value > 138 Then
                Me.nudAddress7.Value = 144
            Else
                Me.nudAddress7.Value = Me.nudAddress1.Value + 6
            End If
            If Me.nudAddress1.Value > 137 Then
                Me.nudAddress8.Value = 144
            Else
                Me.nudAddress8.Value = Me.nudAddress1.Value + 7
            End If
        Else
            Me.nudAddress2.Enabled = True
            Me.nudAddress3.Enabled = True
            Me.nudAddress4.Enabled = True
            Me.nudAddress5.Enabled = True
            Me.nudAddress6.Enabled = True
            Me.nudAddress7.Enabled = True
            Me.nudAddress8.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' While the sequential box is ticked, every change to address 1 rewrites addresses 2–8 as
    ''' address 1 plus 1 to 7. NumericUpDown rejects a Value above its Maximum with an exception, so
    ''' each assignment is tried on its own and falls back to that control's Maximum. This cap comes
    ''' from the controls, not from the 144 used in chkSequentialAddress_CheckedChanged.
    ''' </summary>
    Private Sub nudAddress1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudAddress1.ValueChanged
        If Me.chkSequentialAddress.Checked Then
            Try
                Me.nudAddress2.Value = Me.nudAddress1.Value + 1
            Catch ex As Exception
                Me.nudAddress2.Value = Me.nudAddress2.Maximum
            End Try
            Try
                Me.nudAddress3.Value = Me.nudAddress1.Value + 2
            Catch ex As Exception
                Me.nudAddress3.Value = Me.nudAddress3.Maximum
            End Try
            Try
                Me.nudAddress4.Value = Me.nudAddress1.Value + 3
            Catch ex As Exception
                Me.nudAddress4.Value = Me.nudAddress4.Maximum
            End Try
            Try
                Me.nudAddress5.Value = Me.nudAddress1.Value + 4
            Catch ex As Exception
                Me.nudAddress5.Value = Me.nudAddress5.Maximum
            End Try
            Try
                Me.nudAddress6.Value = Me.nudAddress1.Value + 5
            Catch ex As Exception
                Me.nudAddress6.Value = Me.nudAddress6.Maximum
            End Try
            Try
                Me.nudAddress7.Value = Me.nudAddress1.Value + 6
            Catch ex As Exception
                Me.nudAddress7.Value = Me.nudAddress7.Maximum
            End Try
            Try
                Me.nudAddress8.Value = Me.nudAddress1.Value + 7
            Catch ex As Exception
                Me.nudAddress8.Value = Me.nudAddress8.Maximum
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs when the user moves the minimum slider, possibly several times per drag; each run works
    ''' from the current Value. The maximum is pushed up to stay at least 30 above the minimum. For
    ''' example, minimum 100 with maximum 120 gives a new maximum of 130, while a maximum of 140 is
    ''' left alone.
    ''' </summary>
    Private Sub hsbMin1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin1.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin1.Value
        If shrtValue + 30 > hsbMax1.Value Then
            hsbMax1.Value = shrtValue + 30 'Increment the Max Value slider
            ' While chkAllLevelsSame is unchecked the outputs are linked, so the raised maximum
            ' goes to all eight channels. SetAllMaxSliders also refreshes the preset boxes.
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        ' Both labels are written because GetData saves label text, and a pushed maximum was
        ' changed from code without a Scroll event of its own.
        lblMin1.Text = shrtValue
        lblMax1.Text = hsbMax1.Value

        If chkAllLevelsSame.Checked = False Then
            ' In linked mode this minimum is copied to every channel after any maximum push above,
            ' so the other channels receive the same lower bound.
            SetAllMinSliders(shrtValue)
        End If

        ' Re-derives the preset boxes for the new pair. A box that changes state runs its handler
        ' with bolSyncingPresets set, which rewrites the same levels and the labels but does not
        ' spread the preset.
        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 2: the maximum is kept at least 30 above the
    ''' minimum, and linked mode spreads both levels.
    ''' </summary>
    Private Sub hsbMin2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin2.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin2.Value
        If shrtValue + 30 > hsbMax2.Value Then
            hsbMax2.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin2.Text = shrtValue
        lblMax2.Text = hsbMax2.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 3: maximum 30 above, linked spreading, then a
    ''' preset refresh.
    ''' </summary>
    Private Sub hsbMin3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin3.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin3.Value
        If shrtValue + 30 > hsbMax3.Value Then
            hsbMax3.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin3.Text = shrtValue
        lblMax3.Text = hsbMax3.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 4; minimum 200 with maximum 220, for instance,
    ''' raises the maximum to 230.
    ''' </summary>
    Private Sub hsbMin4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin4.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin4.Value
        If shrtValue + 30 > hsbMax4.Value Then
            hsbMax4.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin4.Text = shrtValue
        lblMax4.Text = hsbMax4.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 5.
    ''' </summary>
    Private Sub hsbMin5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin5.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin5.Value
        If shrtValue + 30 > hsbMax5.Value Then
            hsbMax5.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin5.Text = shrtValue
        lblMax5.Text = hsbMax5.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 6.
    ''' </summary>
    Private Sub hsbMin6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin6.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin6.Value
        If shrtValue + 30 > hsbMax6.Value Then
            hsbMax6.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin6.Text = shrtValue
        lblMax6.Text = hsbMax6.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 7.
    ''' </summary>
    Private Sub hsbMin7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin7.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin7.Value
        If shrtValue + 30 > hsbMax7.Value Then
            hsbMax7.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin7.Text = shrtValue
        lblMax7.Text = hsbMax7.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMin1_Scroll, for channel 8.
    ''' </summary>
    Private Sub hsbMin8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMin8.Scroll

        'Need to make sure the Max Value Is above min range I have it set for 30
        Dim shrtValue As Short = hsbMin8.Value
        If shrtValue + 30 > hsbMax8.Value Then
            hsbMax8.Value = shrtValue + 30 'Increment the Max Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMaxSliders(shrtValue + 30)
            End If
        End If

        lblMin8.Text = shrtValue
        lblMax8.Text = hsbMax8.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMinSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Mirror of hsbMin1_Scroll: the minimum is pulled down to stay at least 30 below the maximum.
    ''' A maximum dragged to 100 with minimum 90 gives a minimum of 70; with minimum 60 nothing
    ''' moves.
    ''' </summary>
    Private Sub hsbMax1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax1.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax1.Value
        If shrtValue - 30 < hsbMin1.Value Then
            hsbMin1.Value = shrtValue - 30 'Decrement the Min Value slider
            ' In linked mode the lowered minimum goes to every channel first, and then this
            ' maximum is copied below.
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax1.Text = shrtValue
        ' The minimum label is rewritten because hsbMin1 may just have been moved from code, which
        ' raises no Scroll event.
        lblMin1.Text = hsbMin1.Value

        ' Linked mode gives every channel this maximum.
        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 2: the minimum is kept at least 30 below the
    ''' maximum, and linked mode spreads both levels.
    ''' </summary>
    Private Sub hsbMax2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax2.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax2.Value
        If shrtValue - 30 < hsbMin2.Value Then
            hsbMin2.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax2.Text = shrtValue
        lblMin2.Text = hsbMin2.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 3.
    ''' </summary>
    Private Sub hsbMax3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax3.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax3.Value
        If shrtValue - 30 < hsbMin3.Value Then
            hsbMin3.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax3.Text = shrtValue
        lblMin3.Text = hsbMin3.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 4; maximum 120 with minimum 100, for instance,
    ''' lowers the minimum to 90.
    ''' </summary>
    Private Sub hsbMax4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax4.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax4.Value
        If shrtValue - 30 < hsbMin4.Value Then
            hsbMin4.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax4.Text = shrtValue
        lblMin4.Text = hsbMin4.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 5.
    ''' </summary>
    Private Sub hsbMax5_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax5.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax5.Value
        If shrtValue - 30 < hsbMin5.Value Then
            hsbMin5.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax5.Text = shrtValue
        lblMin5.Text = hsbMin5.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 6.
    ''' </summary>
    Private Sub hsbMax6_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax6.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax6.Value
        If shrtValue - 30 < hsbMin6.Value Then
            hsbMin6.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax6.Text = shrtValue
        lblMin6.Text = hsbMin6.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 7.
    ''' </summary>
    Private Sub hsbMax7_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax7.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax7.Value
        If shrtValue - 30 < hsbMin7.Value Then
            hsbMin7.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax7.Text = shrtValue
        lblMin7.Text = hsbMin7.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same rules as hsbMax1_Scroll, for channel 8.
    ''' </summary>
    Private Sub hsbMax8_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbMax8.Scroll

        'Need to make sure the Min Value Is below the max range I set for 30
        Dim shrtValue As Short = hsbMax8.Value
        If shrtValue - 30 < hsbMin8.Value Then
            hsbMin8.Value = shrtValue - 30 'Decrement the Min Value slider
            If chkAllLevelsSame.Checked = False Then
                SetAllMinSliders(shrtValue - 30)
            End If
        End If

        lblMax8.Text = shrtValue
        lblMin8.Text = hsbMin8.Value

        If chkAllLevelsSame.Checked = False Then
            SetAllMaxSliders(shrtValue)
        End If

        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Gives every channel the same minimum and writes slider and label together, because assigning
    ''' Value raises no Scroll event and GetData reads the labels. The closing refresh then ticks or
    ''' clears presets to match.
    ''' </summary>
    Private Sub SetAllMinSliders(ByVal intSetValue As Short)
        'Set all the Sliders to values
        hsbMin1.Value = intSetValue
        hsbMin2.Value = intSetValue
        hsbMin3.Value = intSetValue
        hsbMin4.Value = intSetValue
        hsbMin5.Value = intSetValue
        hsbMin6.Value = intSetValue
        hsbMin7.Value = intSetValue
        hsbMin8.Value = intSetValue

        'Set all the labels to values
        lblMin1.Text = intSetValue
        lblMin2.Text = intSetValue
        lblMin3.Text = intSetValue
        lblMin4.Text = intSetValue
        lblMin5.Text = intSetValue
        lblMin6.Text = intSetValue
        lblMin7.Text = intSetValue
        lblMin8.Text = intSetValue

        'Update the Check Boxes for the Dimming Range
        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Counterpart of SetAllMinSliders for the maximum levels. Handlers that call it and then
    ''' SetAllMinSliders refresh the preset boxes more than once, and the last refresh sees the
    ''' final pair.
    ''' </summary>
    Private Sub SetAllMaxSliders(ByVal intSetValue As Short)
        'Set all the Sliders to values
        hsbMax1.Value = intSetValue
        hsbMax2.Value = intSetValue
        hsbMax3.Value = intSetValue
        hsbMax4.Value = intSetValue
        hsbMax5.Value = intSetValue
        hsbMax6.Value = intSetValue
        hsbMax7.Value = intSetValue
        hsbMax8.Value = intSetValue

        'Set all the labels to values
        lblMax1.Text = intSetValue
        lblMax2.Text = intSetValue
        lblMax3.Text = intSetValue
        lblMax4.Text = intSetValue
        lblMax5.Text = intSetValue
        lblMax6.Text = intSetValue
        lblMax7.Text = intSetValue
        lblMax8.Text = intSetValue

        'Update the Check Boxes for the Dimming Range
        UpdateDimmingRangeCheckBoxes()

    End Sub
    ''' <summary>
    ''' Copies all sixteen slider values into their labels after the preset handlers set sliders
    ''' from code; without it, the labels, and so GetData's output, would keep the old levels.
    ''' </summary>
    Private Sub UpdateSliderLabels()
        'Set all the labels to values
        lblMin1.Text = hsbMin1.Value
        lblMin2.Text = hsbMin2.Value
        lblMin3.Text = hsbMin3.Value
        lblMin4.Text = hsbMin4.Value
        lblMin5.Text = hsbMin5.Value
        lblMin6.Text = hsbMin6.Value
        lblMin7.Text = hsbMin7.Value
        lblMin8.Text = hsbMin8.Value

        'Set all the labels to values
        lblMax1.Text = hsbMax1.Value
        lblMax2.Text = hsbMax2.Value
        lblMax3.Text = hsbMax3.Value
        lblMax4.Text = hsbMax4.Value
        lblMax5.Text = hsbMax5.Value
        lblMax6.Text = hsbMax6.Value
        lblMax7.Text = hsbMax7.Value
        lblMax8.Text = hsbMax8.Value

    End Sub

    ''' <summary>
    ''' Makes each channel's three preset boxes reflect its current pair. A box is ticked only for
    ''' an exact match of 0, 86 or 126 as minimum with 255 as maximum; because those minimums
    ''' differ, at most one box per channel is ticked. A pair such as 86..250 clears all three
    ''' boxes. Changing a box raises its CheckedChanged handler, which calls back into this method.
    ''' </summary>
    Private Sub UpdateDimmingRangeCheckBoxes()

        ' The previous flag is saved and restored at the end, so a nested call from a preset
        ' handler during this refresh leaves the flag set while the outer call is still changing
        ' boxes.
        Dim bolWasSyncing As Boolean = bolSyncingPresets
        bolSyncingPresets = True

        'Load Channel 1
        If hsbMin1.Value = 0 And hsbMax1.Value = 255 Then chk_0Per_1.Checked = True Else chk_0Per_1.Checked = False
        ' For example, minimum 86 with maximum 255 ticks chk_1Per_1 here, while the lines beside
        ' it clear chk_0Per_1 and chk_3Per_1.
        If hsbMin1.Value = 86 And hsbMax1.Value = 255 Then chk_1Per_1.Checked = True Else chk_1Per_1.Checked = False
        If hsbMin1.Value = 126 And hsbMax1.Value = 255 Then chk_3Per_1.Checked = True Else chk_3Per_1.Checked = False

        'Load Channel 2
        If hsbMin2.Value = 0 And hsbMax2.Value = 255 Then chk_0Per_2.Checked = True Else chk_0Per_2.Checked = False
        If hsbMin2.Value = 86 And hsbMax2.Value = 255 Then chk_1Per_2.Checked = True Else chk_1Per_2.Checked = False
        If hsbMin2.Value = 126 And hsbMax2.Value = 255 Then chk_3Per_2.Checked = True Else chk_3Per_2.Checked = False

        'Load Channel 3
        If hsbMin3.Value = 0 And hsbMax3.Value = 255 Then chk_0Per_3.Checked = True Else chk_0Per_3.Checked = False
        If hsbMin3.Value = 86 And hsbMax3.Value = 255 Then chk_1Per_3.Checked = True Else chk_1Per_3.Checked = False
        If hsbMin3.Value = 126 And hsbMax3.Value = 255 Then chk_3Per_3.Checked = True Else chk_3Per_3.Checked = False


        'Load Channel 4
        If hsbMin4.Value = 0 And hsbMax4.Value = 255 Then chk_0Per_4.Checked = True Else chk_0Per_4.Checked = False
        If hsbMin4.Value = 86 And hsbMax4.Value = 255 Then chk_1Per_4.Checked = True Else chk_1Per_4.Checked = False
        If hsbMin4.Value = 126 And hsbMax4.Value = 255 Then chk_3Per_4.Checked = True Else chk_3Per_4.Checked = False

        'Load Channel 5
        If hsbMin5.Value = 0 And hsbMax5.Value = 255 Then chk_0Per_5.Checked = True Else chk_0Per_5.Checked = False
        If hsbMin5.Value = 86 And hsbMax5.Value = 255 Then chk_1Per_5.Checked = True Else chk_1Per_5.Checked = False
        If hsbMin5.Value = 126 And hsbMax5.Value = 255 Then chk_3Per_5.Checked = True Else chk_3Per_5.Checked = False

        'Load Channel 6
        If hsbMin6.Value = 0 And hsbMax6.Value = 255 Then chk_0Per_6.Checked = True Else chk_0Per_6.Checked = False
        If hsbMin6.Value = 86 And hsbMax6.Value = 255 Then chk_1Per_6.Checked = True Else chk_1Per_6.Checked = False
        If hsbMin6.Value = 126 And hsbMax6.Value = 255 Then chk_3Per_6.Checked = True Else chk_3Per_6.Checked = False

        'Load Channel 7
        If hsbMin7.Value = 0 And hsbMax7.Value = 255 Then chk_0Per_7.Checked = True Else chk_0Per_7.Checked = False
        If hsbMin7.Value = 86 And hsbMax7.Value = 255 Then chk_1Per_7.Checked = True Else chk_1Per_7.Checked = False
        If hsbMin7.Value = 126 And hsbMax7.Value = 255 Then chk_3Per_7.Checked = True Else chk_3Per_7.Checked = False

        'Load Channel 8
        If hsbMin8.Value = 0 And hsbMax8.Value = 255 Then chk_0Per_8.Checked = True Else chk_0Per_8.Checked = False
        If hsbMin8.Value = 86 And hsbMax8.Value = 255 Then chk_1Per_8.Checked = True Else chk_1Per_8.Checked = False
        If hsbMin8.Value = 126 And hsbMax8.Value = 255 Then chk_3Per_8.Checked = True Else chk_3Per_8.Checked = False

        ' Restoring rather than clearing means only the outermost call turns syncing off.
        bolSyncingPresets = bolWasSyncing

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when rbDSI gains its check and when it loses it; only gaining it
    ''' acts. DSI hides the dimming-range group and forces every channel to the full 0..255 range.
    ''' No labels are written here; during the refresh, a chk_0Per box that flips to ticked runs its
    ''' handler, which calls UpdateSliderLabels.
    ''' </summary>
    Private Sub rbDSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDSI.CheckedChanged
        If Me.rbDSI.Checked Then
            Me.gb_DimRange.Visible = False 'Disable the Dimming Range Controls
            'Set all the Sliders to values
            hsbMax1.Value = 255
            hsbMax2.Value = 255
            hsbMax3.Value = 255
            hsbMax4.Value = 255
            hsbMax5.Value = 255
            hsbMax6.Value = 255
            hsbMax7.Value = 255
            hsbMax8.Value = 255
            hsbMin1.Value = 0
            hsbMin2.Value = 0
            hsbMin3.Value = 0
            hsbMin4.Value = 0
            hsbMin5.Value = 0
            hsbMin6.Value = 0
            hsbMin7.Value = 0
            hsbMin8.Value = 0
            'Update the Check Boxes for the Dimming Range
            UpdateDimmingRangeCheckBoxes()
        End If
    End Sub
    ''' <summary>
    ''' Switching to DALI only shows the dimming-range group and refreshes the boxes; the current
    ''' levels are kept.
    ''' </summary>
    Private Sub rbDALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDALI.CheckedChanged
        If Me.rbDALI.Checked Then
            Me.gb_DimRange.Visible = True   'Enable the Dimming Range Controls
            UpdateDimmingRangeCheckBoxes()
        End If
    End Sub

    ''' <summary>
    ''' Shared by all eight chk_1Per boxes; ticking one sets its channel to 86..255. Unticking
    ''' changes no level, so while the channel still sits at 86..255 the refresh at the end ticks
    ''' the box again.
    ''' </summary>
    Private Sub chk_1Per_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_1Per_1.CheckedChanged, chk_1Per_2.CheckedChanged, _
                                                                                                                    chk_1Per_3.CheckedChanged, chk_1Per_4.CheckedChanged, _
                                                                                                                    chk_1Per_5.CheckedChanged, chk_1Per_6.CheckedChanged, _
                                                                                                                    chk_1Per_7.CheckedChanged, chk_1Per_8.CheckedChanged

        Dim chk As CheckBox
        Dim intChan As Short
        chk = sender
        ' The channel number is the name after its first nine characters: "chk_1Per_3" gives "3",
        ' converted implicitly to 3. This relies on single-digit names in exactly this form.
        intChan = chk.Name.Substring(9)

        If chk.Checked Then

            Select Case intChan
                Case 1
                    hsbMin1.Value = 86
                    hsbMax1.Value = 255
                Case 2
                    hsbMin2.Value = 86
                    hsbMax2.Value = 255
                Case 3
                    hsbMin3.Value = 86
                    hsbMax3.Value = 255
                Case 4
                    hsbMin4.Value = 86
                    hsbMax4.Value = 255
                Case 5
                    hsbMin5.Value = 86
                    hsbMax5.Value = 255
                Case 6
                    hsbMin6.Value = 86
                    hsbMax6.Value = 255
                Case 7
                    hsbMin7.Value = 86
                    hsbMax7.Value = 255
                Case 8
                    hsbMin8.Value = 86
                    hsbMax8.Value = 255

            End Select

            ' chkAllLevelsSame reads "Allow outputs to be different", so unchecked means all
            ' outputs are linked. Each box ticked here raises this same handler for its own
            ' output. Boxes that are already ticked raise nothing. Boxes ticked only to reflect
            ' current levels do not spread their preset to the other outputs.
            If chkAllLevelsSame.Checked = False AndAlso Not bolSyncingPresets Then
                chk_1Per_1.Checked = True
                chk_1Per_2.Checked = True
                chk_1Per_3.Checked = True
                chk_1Per_4.Checked = True
                chk_1Per_5.Checked = True
                chk_1Per_6.Checked = True
                chk_1Per_7.Checked = True
                chk_1Per_8.Checked = True
            End If

            ' The sliders were set from code, so the labels are refreshed here for GetData.
            UpdateSliderLabels()

        End If
        ' Runs whether the box was ticked or cleared: it ticks this preset and clears the
        ' channel's other two presets whenever the levels match.
        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same scheme as the chk_1Per handler, for the preset 126..255, with the channel again read
    ''' from the name after its first nine characters.
    ''' </summary>
    Private Sub chk_3Per_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_3Per_1.CheckedChanged, chk_3Per_2.CheckedChanged, _
                                                                                                                    chk_3Per_3.CheckedChanged, chk_3Per_4.CheckedChanged, _
                                                                                                                    chk_3Per_5.CheckedChanged, chk_3Per_6.CheckedChanged, _
                                                                                                                    chk_3Per_7.CheckedChanged, chk_3Per_8.CheckedChanged

        Dim chk As CheckBox
        Dim intChan As Short
        chk = sender
        intChan = chk.Name.Substring(9)

        If chk.Checked Then

            Select Case intChan
                Case 1
                    hsbMin1.Value = 126
                    hsbMax1.Value = 255
                Case 2
                    hsbMin2.Value = 126
                    hsbMax2.Value = 255
                Case 3
                    hsbMin3.Value = 126
                    hsbMax3.Value = 255
                Case 4
                    hsbMin4.Value = 126
                    hsbMax4.Value = 255
                Case 5
                    hsbMin5.Value = 126
                    hsbMax5.Value = 255
                Case 6
                    hsbMin6.Value = 126
                    hsbMax6.Value = 255
                Case 7
                    hsbMin7.Value = 126
                    hsbMax7.Value = 255
                Case 8
                    hsbMin8.Value = 126
                    hsbMax8.Value = 255

            End Select

            ' Linked mode ticks all eight 3Per boxes unless this tick came from
            ' UpdateDimmingRangeCheckBoxes; each box that changes re-enters this handler for its
            ' own channel.
            If chkAllLevelsSame.Checked = False AndAlso Not bolSyncingPresets Then
                chk_3Per_1.Checked = True
                chk_3Per_2.Checked = True
                chk_3Per_3.Checked = True
                chk_3Per_4.Checked = True
                chk_3Per_5.Checked = True
                chk_3Per_6.Checked = True
                chk_3Per_7.Checked = True
                chk_3Per_8.Checked = True

            End If

            ' Brings the labels in line with the sliders set above, since GetData reads the
            ' labels.
            UpdateSliderLabels()
        End If
        UpdateDimmingRangeCheckBoxes()
    End Sub
    ''' <summary>
    ''' Same scheme for the full 0..255 range, the pair that SetFactoryDefaults and
    ''' rbDSI_CheckedChanged also produce.
    ''' </summary>
    Private Sub chk_0Per_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_0Per_1.CheckedChanged, chk_0Per_2.CheckedChanged, _
                                                                                                                    chk_0Per_3.CheckedChanged, chk_0Per_4.CheckedChanged, _
                                                                                                                    chk_0Per_5.CheckedChanged, chk_0Per_6.CheckedChanged, _
                                                                                                                    chk_0Per_7.CheckedChanged, chk_0Per_8.CheckedChanged

        Dim chk As CheckBox
        Dim intChan As Short
        chk = sender
        ' "chk_0Per_8" gives "8" here, the same way the other preset handlers read their channel.
        intChan = chk.Name.Substring(9)

        If chk.Checked Then

            Select Case intChan
                Case 1
                    hsbMin1.Value = 0
                    hsbMax1.Value = 255
                Case 2
                    hsbMin2.Value = 0
                    hsbMax2.Value = 255
                Case 3
                    hsbMin3.Value = 0
                    hsbMax3.Value = 255
                Case 4
                    hsbMin4.Value = 0
                    hsbMax4.Value = 255
                Case 5
                    hsbMin5.Value = 0
                    hsbMax5.Value = 255
                Case 6
                    hsbMin6.Value = 0
                    hsbMax6.Value = 255
                Case 7
                    hsbMin7.Value = 0
                    hsbMax7.Value = 255
                Case 8
                    hsbMin8.Value = 0
                    hsbMax8.Value = 255

            End Select

            ' Linked mode ticks all eight 0Per boxes, so every output opens to 0..255 unless this
            ' tick came from a refresh.
            If chkAllLevelsSame.Checked = False AndAlso Not bolSyncingPresets Then
                chk_0Per_1.Checked = True
                chk_0Per_2.Checked = True
                chk_0Per_3.Checked = True
                chk_0Per_4.Checked = True
                chk_0Per_5.Checked = True
                chk_0Per_6.Checked = True
                chk_0Per_7.Checked = True
                chk_0Per_8.Checked = True
            End If

            UpdateSliderLabels()

        End If
        UpdateDimmingRangeCheckBoxes()
    End Sub

    ''' <summary>
    ''' Refreshes the preset boxes when the control is shown or hidden. Levels written by LoadData,
    ''' which sets sliders without refreshing the boxes, are therefore reflected once the control
    ''' becomes visible.
    ''' </summary>
    Private Sub ControlPannel_01_03b_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        UpdateDimmingRangeCheckBoxes()
    End Sub
#End Region

End Class
