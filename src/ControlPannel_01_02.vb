''' <summary>
''' Converts between a 301-entry array of two-character hex byte strings and four channel-number
''' controls, and keeps a row of radio buttons in step with those controls. LoadData reads four
''' 16-bit values from entries 64 to 71 into Output1_ChanNumber through Output4_ChanNumber. GetData
''' does the reverse: it starts from the array built by SetFactoryDefaults, so every entry except 64
''' to 71 keeps its default, and then assigns the array to My.Forms.MisaNor.DisplayMemory. Checking
''' radio button N sets the four controls to 4N-3 through 4N. Each control's ValueChanged handler
''' then re-runs SetupModuelSelectButtons, which checks the matching button or rbCustom.
''' </summary>
Public Class ControlPannel_01_02
    ''' <summary>
    ''' Each channel number takes two entries, high byte first. They are joined into four hex digits
    ''' and parsed in base 16, so Data(64)="00" and Data(65)="0C" give "000C", which is 12. Data
    ''' must reach index 71, and each entry must be valid hex, or Convert throws. Parsing as Int16
    ''' makes "8000" and above negative; "FFFF" gives -1. The method only ever returns True, and any
    ''' exception passes to the caller.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        Dim sTemp As String
        Dim iTemp As Integer
        sTemp = Data(64) & Data(65)
        iTemp = Convert.ToInt16(sTemp, 16)
        ' Each assignment raises ValueChanged and re-evaluates the module buttons, so the button
        ' state is only final after Output4 is set.
        Output1_ChanNumber.Value = iTemp
        sTemp = Data(66) & Data(67)
        iTemp = Convert.ToInt16(sTemp, 16)
        Output2_ChanNumber.Value = iTemp
        sTemp = Data(68) & Data(69)
        iTemp = Convert.ToInt16(sTemp, 16)
        Output3_ChanNumber.Value = iTemp
        sTemp = Data(70) & Data(71)
        iTemp = Convert.ToInt16(sTemp, 16)
        Output4_ChanNumber.Value = iTemp

        Return True
    End Function
    ''' <summary>
    ''' Passing False keeps SetFactoryDefaults from calling LoadData. That call would overwrite the
    ''' four controls with their defaults before they are read below.
    ''' </summary>
    Public Function GetData() As Boolean
        Dim sTempA(300) As String
        Dim iTemp As Integer
        Dim sTemp As String
        sTempA = SetFactoryDefaults(False)

        iTemp = Convert.ToInt32(Output1_ChanNumber.Value)
        ' "X4" gives four uppercase hex digits, split into a high byte and a low byte; for
        ' example, 12 becomes "000C", which is stored as "00" and "0C". Only values from 0 to
        ' 65535 fit in four digits, and Substring keeps just the first four characters.
        sTemp = iTemp.ToString("X4")
        sTempA(64) = sTemp.Substring(0, 2)
        sTempA(65) = sTemp.Substring(2, 2)
        iTemp = Convert.ToInt32(Output2_ChanNumber.Value)
        sTemp = iTemp.ToString("X4")
        sTempA(66) = sTemp.Substring(0, 2)
        sTempA(67) = sTemp.Substring(2, 2)
        iTemp = Convert.ToInt32(Output3_ChanNumber.Value)
        sTemp = iTemp.ToString("X4")
        sTempA(68) = sTemp.Substring(0, 2)
        sTempA(69) = sTemp.Substring(2, 2)
        iTemp = Convert.ToInt32(Output4_ChanNumber.Value)
        sTemp = iTemp.ToString("X4")
        sTempA(70) = sTemp.Substring(0, 2)
        sTempA(71) = sTemp.Substring(2, 2)

        ' The whole array, defaults plus the four channel words, is handed to the MisaNor form in
        ' one assignment.
        My.Forms.MisaNor.DisplayMemory = sTempA

        Return True
    End Function
    ''' <summary>
    ''' Builds the default memory image and returns it. When LoadDataToScreen is True, it also
    ''' pushes entries 64 to 71 into the channel controls.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean) As Array
        Dim sTemp(300) As String
        Dim i As Integer
        ' The upper bound is inclusive in both Dim sTemp(300) and this loop, so all 301 entries
        ' start as "FF". Any index not set below keeps that value.
        For i = 0 To 300
            sTemp(i) = "FF"
        Next


        'Checksome
        sTemp(0) = "01"
        sTemp(1) = "30"
        sTemp(2) = "32"
        sTemp(3) = "20"

        ' Lighting Compare
        sTemp(12) = "01" 'Master (Not exposed)
        sTemp(13) = "01" 'Scene Master
        sTemp(14) = "01" 'Playback Master
        sTemp(15) = "00" 'Configuration Switch

        'Dimmer Zones
        sTemp(16) = "FF" 'Dimmer Zone 1
        sTemp(17) = "A3"
        sTemp(18) = "4C"
        sTemp(19) = "12"
        sTemp(20) = "FF" 'Dimmer Zone 2
        sTemp(21) = "A3"
        sTemp(22) = "4C"
        sTemp(23) = "12"
        sTemp(24) = "FF" 'Dimmer Zone 3
        sTemp(25) = "A3"
        sTemp(26) = "4C"
        sTemp(27) = "12"
        sTemp(28) = "FF" 'Dimmer Zone 4
        sTemp(29) = "A3"
        sTemp(30) = "4C"
        sTemp(31) = "12"
        sTemp(32) = "FF" 'Dimmer Zone 5
        sTemp(33) = "A3"
        sTemp(34) = "4C"
        sTemp(35) = "12"
        sTemp(36) = "FF" 'Dimmer Zone 6
        sTemp(37) = "A3"
        sTemp(38) = "4C"
        sTemp(39) = "12"
        sTemp(40) = "FF" 'Dimmer Zone 7
        sTemp(41) = "A3"
        sTemp(42) = "4C"
        sTemp(43) = "12"
        sTemp(44) = "FF" 'Dimmer Zone 8
        sTemp(45) = "A3"
        sTemp(46) = "4C"
        sTemp(47) = "12"

        'Dimmer Group Sizes
        sTemp(48) = "03" 'Group 1
        sTemp(49) = "03" 'Group 2
        sTemp(50) = "03" 'Group 3
        sTemp(51) = "03" 'Group 4
        sTemp(52) = "01" 'Group 5
        sTemp(53) = "01" 'Group 6
        sTemp(54) = "01" 'Group 7
        sTemp(55) = "01" 'Group 8

        'Channel to Zone Map
        sTemp(56) = "01" '1
        sTemp(57) = "02" '2
        sTemp(58) = "03" '3
        sTemp(59) = "04" '4
        sTemp(60) = "04" '5
        sTemp(61) = "04" '6
        sTemp(62) = "04" '7
        sTemp(63) = "04" '8

        'Dimmer Outputs
        sTemp(64) = "00" '1 - High Byte
        sTemp(65) = "01" '             Low Byte
        sTemp(66) = "00" '2 - High Byte
        sTemp(67) = "02" '             Low Byte
        sTemp(68) = "00" '3 - High Byte
        sTemp(69) = "03" '             Low Byte
        sTemp(70) = "00" '4 - High Byte
        sTemp(71) = "04" '             Low Byte

        'Default Dimmer Scene
        sTemp(72) = "06" '1
        sTemp(73) = "06" '2
        sTemp(74) = "06" '3
        sTemp(75) = "06" '4
        sTemp(76) = "06" '5
        sTemp(77) = "06" '6
        sTemp(78) = "06" '7
        sTemp(79) = "06" '8

        'Dimmer Playback Master
        sTemp(80) = "11" 'Start
        sTemp(81) = "11" 'Stop

        'Exit Rely
        sTemp(112) = "AA" 'Low Byte
        sTemp(113) = "04" 'High Byte

        ' LoadData reads only entries 64 to 71, so only the channel controls change on screen.
        If LoadDataToScreen Then
            LoadData(sTemp)
        End If
        Return sTemp
    End Function
    ''' <summary>
    ''' Recognises a module only when the four channels are consecutive and end on a multiple of 4;
    ''' module = Output4 / 4. For example, 9, 10, 11, 12 gives 12 mod 4 = 0 and 12 / 4 = 3, so rb3
    ''' is checked. The set 8, 9, 10, 11 fails the mod test, and 97 to 100 gives module 25, which
    ''' has no button. Both cases check rbCustom.
    ''' </summary>
    Private Sub SetupModuelSelectButtons()
        Dim iM1 As Integer
        Dim iM2 As Integer
        Dim iM3 As Integer
        Dim iM4 As Integer
        iM1 = Convert.ToInt32(Output1_ChanNumber.Value)
        iM2 = Convert.ToInt32(Output2_ChanNumber.Value)
        iM3 = Convert.ToInt32(Output3_ChanNumber.Value)
        iM4 = Convert.ToInt32(Output4_ChanNumber.Value)
        ' The three equalities together pin all four values to iM4-3 through iM4, in order.
        ' Duplicates or gaps fall through to rbCustom.
        If iM4 = iM3 + 1 And iM4 = iM2 + 2 And iM4 = iM1 + 3 Then
            If iM4 Mod 4 = 0 Then
                ' "/" yields a Double, but the mod test above guarantees it is a whole number, so
                ' CInt is exact here.
                Select Case CInt(iM4 / 4)
                    Case 1
                        rb1.Checked = True
                    Case 2
                        rb2.Checked = True
                    Case 3
                        rb3.Checked = True
                    Case 4
                        rb4.Checked = True
                    Case 5
                        rb5.Checked = True
                    Case 6
                        rb6.Checked = True
                    Case 7
                        rb7.Checked = True
                    Case 8
                        rb8.Checked = True
                    Case 9
                        rb9.Checked = True
                    Case 10
                        rb10.Checked = True
                    Case 11
                        rb11.Checked = True
                    Case 12
                        rb12.Checked = True
                    Case 13
                        rb13.Checked = True
                    Case 14
                        rb14.Checked = True
                    Case 15
                        rb15.Checked = True
                    Case 16
                        rb16.Checked = True
                    Case 17
                        rb17.Checked = True
                    Case 18
                        rb18.Checked = True
                    Case 19
                        rb19.Checked = True
                    Case 20
                        rb20.Checked = True
                    Case 21
                        rb21.Checked = True
                    Case 22
                        rb22.Checked = True
                    Case 23
                        rb23.Checked = True
                    Case 24
                        rb24.Checked = True
                    ' Modules 0 and below, or above 24, have no button of their own.
                    Case Else
                        rbCustom.Checked = True

                End Select
            Else
                rbCustom.Checked = True
            End If
        Else
            rbCustom.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Output4 is set first, and the others are computed from it, so module 5 gives 20, 19, 18, 17.
    ''' Every assignment raises ValueChanged and re-runs SetupModuelSelectButtons. Moving from
    ''' module 1 to module 3 passes through 1, 2, 3, 12, which checks rbCustom, until Output1 = 9
    ''' completes 9 to 12 and rb3 is checked again.
    ''' </summary>
    Private Sub ModuelNumberChange(ByVal intModuelNumber)

        Output4_ChanNumber.Value = intModuelNumber * 4
        Output3_ChanNumber.Value = Output4_ChanNumber.Value - 1
        Output2_ChanNumber.Value = Output4_ChanNumber.Value - 2
        Output1_ChanNumber.Value = Output4_ChanNumber.Value - 3

    End Sub
    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, so the module is only applied on the
    ''' transition to checked. The same pattern repeats for rb2 to rb24, each passing its own
    ''' number.
    ''' </summary>
    Private Sub rb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1.CheckedChanged
        If rb1.Checked Then
            ModuelNumberChange(1)
        End If
    End Sub

    Private Sub rb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb2.CheckedChanged
        If rb2.Checked Then
            ModuelNumberChange(2)
        End If
    End Sub

    Private Sub rb3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb3.CheckedChanged
        If rb3.Checked Then
            ModuelNumberChange(3)
        End If
    End Sub

    Private Sub rb4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb4.CheckedChanged
        If rb4.Checked Then
            ModuelNumberChange(4)
        End If
    End Sub

    Private Sub rb5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb5.CheckedChanged
        If rb5.Checked Then
            ModuelNumberChange(5)
        End If
    End Sub

    Private Sub rb6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb6.CheckedChanged
        If rb6.Checked Then
            ModuelNumberChange(6)
        End If
    End Sub

    Private Sub rb7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb7.CheckedChanged
        If rb7.Checked Then
            ModuelNumberChange(7)
        End If
    End Sub

    Private Sub rb8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb8.CheckedChanged
        If rb8.Checked Then
            ModuelNumberChange(8)
        End If
    End Sub

    Private Sub rb9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb9.CheckedChanged
        If rb9.Checked Then
            ModuelNumberChange(9)
        End If
    End Sub

    Private Sub rb10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb10.CheckedChanged
        If rb10.Checked Then
            ModuelNumberChange(10)
        End If
    End Sub

    Private Sub rb11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb11.CheckedChanged
        If rb11.Checked Then
            ModuelNumberChange(11)
        End If
    End Sub

    Private Sub rb12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb12.CheckedChanged
        If rb12.Checked Then
            ModuelNumberChange(12)
        End If
    End Sub

    Private Sub rb13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb13.CheckedChanged
        If rb13.Checked Then
            ModuelNumberChange(13)
        End If
    End Sub

    Private Sub rb14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb14.CheckedChanged
        If rb14.Checked Then
            ModuelNumberChange(14)
        End If
    End Sub

    Private Sub rb15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb15.CheckedChanged
        If rb15.Checked Then
            ModuelNumberChange(15)
        End If
    End Sub

    Private Sub rb16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb16.CheckedChanged
        If rb16.Checked Then
            ModuelNumberChange(16)
        End If
    End Sub

    Private Sub rb17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb17.CheckedChanged
        If rb17.Checked Then
            ModuelNumberChange(17)
        End If
    End Sub

    Private Sub rb18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb18.CheckedChanged
        If rb18.Checked Then
            ModuelNumberChange(18)
        End If
    End Sub

    Private Sub rb19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb19.CheckedChanged
        If rb19.Checked Then
            ModuelNumberChange(19)
        End If
    End Sub

    Private Sub rb20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb20.CheckedChanged
        If rb20.Checked Then
            ModuelNumberChange(20)
        End If
    End Sub

    Private Sub rb21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb21.CheckedChanged
        If rb21.Checked Then
            ModuelNumberChange(21)
        End If
    End Sub

    Private Sub rb22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb22.CheckedChanged
        If rb22.Checked Then
            ModuelNumberChange(22)
        End If
    End Sub

    Private Sub rb23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb23.CheckedChanged
        If rb23.Checked Then
            ModuelNumberChange(23)
        End If
    End Sub

    Private Sub rb24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb24.CheckedChanged
        If rb24.Checked Then
            ModuelNumberChange(24)
        End If
    End Sub

    ''' <summary>
    ''' An edit to any one of the four channel controls re-evaluates which module button, if any,
    ''' matches the full set.
    ''' </summary>
    Private Sub Output1_ChanNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output1_ChanNumber.ValueChanged
        Call SetupModuelSelectButtons()
    End Sub

    Private Sub Output2_ChanNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output2_ChanNumber.ValueChanged
        Call SetupModuelSelectButtons()
    End Sub

    Private Sub Output3_ChanNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output3_ChanNumber.ValueChanged
        Call SetupModuelSelectButtons()
    End Sub

    Private Sub Output4_ChanNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output4_ChanNumber.ValueChanged
        Call SetupModuelSelectButtons()
    End Sub
End Class
