' Keeps relay matrix and switch-type arrays in step with this control's check boxes, for plates of
' four switches in the master group plus an auxiliary group. Each handler parses a switch number,
' and where present an output number, from the sender's control name. For the master group it adds
' the current plate's offset, then writes into SwitchMatrix, SwitchType, VirtualSwitchMatrix or
' VirtalSwitchType. After a type change or plate change, DisplaySettingsOnCheckBoxes redraws the
' boxes from those arrays. The shared flag MisaNor.bolNoUpdate is raised around programmatic check
' changes, so the handlers skip them instead of writing back into the arrays.
Partial Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Writes one master relay cell. The character at position 10 of the name is the switch within
    ''' the plate, and the text from position 17 on is the output. The plate offset maps plate 3,
    ''' switch 2 to 2 + 12 - 4 = 10, so plate 1 uses indices 1 to 4 and each later plate the next
    ''' four.
    ''' </summary>
    Private Sub RelayMatrixChange(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Skips events raised while DisplaySettingsOnCheckBoxes is loading boxes from the arrays,
        ' which would otherwise be written straight back.
        If MisaNor.bolNoUpdate Then Exit Sub


        Dim Index As Short
        Dim Output As Short

        Dim chk As CheckBox

        chk = sender

        'from the name get Index Output
        Dim strName As String
        strName = chk.Name


        'Use the Name of the cb to varify the Plate,Index and Output number
        Index = CDbl(strName.Substring(10, 1)) + CurrentPlateNumber * 4 - 4
        Output = CShort(strName.Substring(17))

        SwitchMatrix(Index, Output) = chk.Checked

    End Sub

    ''' <summary>
    ''' Treats the type boxes of one switch as a single exclusive choice, stored as 0 for OFF, 1 for
    ''' ON, 2 for TOGGLE and 3 otherwise.
    ''' </summary>
    Private Sub SwitchTypeChange(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim chk As CheckBox
        chk = sender

        If MisaNor.bolNoUpdate Then Exit Sub

        ' Unchecking the selected type is undone rather than stored, so a switch keeps one type;
        ' the flag makes the re-check's own event exit early.
        If chk.Checked = False Then
            MisaNor.bolNoUpdate = True
            chk.Checked = True
            MisaNor.bolNoUpdate = False
            Exit Sub
        End If

        Dim Name As String
        Name = chk.Name

        'Get Switch Num
        Dim SwitchNum As Short
        ' Only the last character is read, so the switch number must be a single digit.
        SwitchNum = CShort(Name.Substring(Name.Length - 1))


        Dim SwitchTypeNum As Short
        ' Any name without the ON, OFF or TOGGLE tag maps to 3, which the display shows on the
        ' _FOLLOW_ box.
        If Name.Contains("_ON_") Then
            SwitchTypeNum = 1
        ElseIf Name.Contains("_OFF_") Then
            SwitchTypeNum = 0
        ElseIf Name.Contains("_TOGGLE_") Then
            SwitchTypeNum = 2
        Else
            SwitchTypeNum = 3
        End If

        Dim SwitchNumB
        SwitchNumB = CurrentPlateNumber * 4 + SwitchNum - 4
        SwitchType(SwitchNumB) = SwitchTypeNum

        ' The redraw clears the previously selected type box, because only the box matching the
        ' new stored value stays checked.
        DisplaySettingsOnCheckBoxes()

    End Sub

    ''' <summary>
    ''' Same parsing as RelayMatrixChange, but the switch digit indexes VirtualSwitchMatrix directly
    ''' with no plate offset, so aux settings don't depend on the selected plate.
    ''' </summary>
    Private Sub AuxRelayMatrixChange(ByVal sender As Object, ByVal e As System.EventArgs)

        If MisaNor.bolNoUpdate Then Exit Sub

        Dim chk As CheckBox
        chk = CType(sender, CheckBox)

        'from the name get Index Output
        Dim strName As String
        strName = chk.Name

        'Use the Name of the cb to varify the Plate,Index and Output number
        Dim Index As Short
        Index = CType(strName.Substring(10, 1), Short)

        Dim Output As Short
        Output = CType(strName.Substring(17), Short)

        VirtualSwitchMatrix(Index, Output) = chk.Checked

    End Sub
    ''' <summary>
    ''' Auxiliary counterpart of SwitchTypeChange, with the same undo-on-uncheck rule and no plate
    ''' offset.
    ''' </summary>
    Private Sub AuxSwitchTypeChange(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim chk As CheckBox
        chk = sender

        If MisaNor.bolNoUpdate Then Exit Sub

        If chk.Checked = False Then
            MisaNor.bolNoUpdate = True
            chk.Checked = True
            MisaNor.bolNoUpdate = False
            Exit Sub
        End If

        Dim Name As String
        Name = chk.Name

        'Get Switch Num
        Dim SwitchNum As Short
        SwitchNum = CType(Name.Substring(Name.Length - 1), Short)

        Dim SwitchTypeNum As Short
        If Name.Contains("_ON_") Then
            SwitchTypeNum = 1
        ElseIf Name.Contains("_OFF_") Then
            SwitchTypeNum = 0
        ElseIf Name.Contains("_TOGGLE_") Then
            SwitchTypeNum = 2
        Else
            SwitchTypeNum = 3
        End If

        Dim SwitchNumB
        SwitchNumB = CType(SwitchNum, Short)
        VirtalSwitchType(SwitchNumB) = SwitchTypeNum

        DisplaySettingsOnCheckBoxes()

    End Sub

    Private Sub rb_Plate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rb_Plate8.CheckedChanged, _
                    rb_Plate7.CheckedChanged, rb_Plate6.CheckedChanged, _
                    rb_Plate5.CheckedChanged, rb_Plate4.CheckedChanged, _
                    rb_Plate3.CheckedChanged, rb_Plate2.CheckedChanged, rb_Plate1.CheckedChanged
        Dim intPlate As Short
        Dim rb As RadioButton
        rb = sender
        Dim Name As String
        Name = rb.Name
        ' "rb_Plate" is eight characters long, so the rest of the name is the plate number.
        Name = Name.Substring(8)
        intPlate = System.Convert.ToInt16(Name)
        ' This is assigned before the Checked test, so the button being unchecked also writes
        ' CurrentPlateNumber; only the checked button redraws the boxes.
        CurrentPlateNumber = intPlate


        If Not rb.Checked Then Exit Sub

        DisplaySettingsOnCheckBoxes()
    End Sub

    Private Sub DisplaySettingsOnCheckBoxes()

        ' Held for the whole pass so that every Checked assignment below is ignored by the change
        ' handlers.
        MisaNor.bolNoUpdate = True

        Dim intPlate As Short
        intPlate = CurrentPlateNumber


        Dim i As Short
        Dim Index As Short
        For Each ctrl As Control In gb_Master.Controls
            If TypeOf ctrl Is CheckBox Then
                Dim chk As CheckBox
                chk = ctrl
                Dim n As String
                n = chk.Name
                ' Boxes whose names lack "chk_" are left untouched.
                If Not n.Contains("chk_") Then Continue For
                ' The type tags are tested before "Switch", so a name is read by the first tag it
                ' contains.
                If n.Contains("_ON_") Then
                    ' The offsets 7, 8, 11 and 11 match the lengths of "chk_ON_", "chk_OFF_",
                    ' "chk_TOGGLE_" and "chk_FOLLOW_", leaving the switch digit. The plate offset
                    ' is then added as in the handlers.
                    Index = CDbl(n.Substring(7)) + CInt((intPlate * 4)) - 4
                    If SwitchType(Index) = 1 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("_OFF_") Then
                    Index = CDbl(n.Substring(8)) + CInt((intPlate * 4)) - 4
                    If SwitchType(Index) = 0 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("_TOGGLE_") Then
                    Index = CDbl(n.Substring(11)) + CInt((intPlate * 4)) - 4
                    If SwitchType(Index) = 2 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("_FOLLOW_") Then
                    Index = CDbl(n.Substring(11)) + CInt((intPlate * 4)) - 4
                    If SwitchType(Index) = 3 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("Switch") Then
                    Dim Name
                    Name = n

                    ' Same name layout as RelayMatrixChange, so each matrix box shows the cell for
                    ' the current plate.
                    Index = CDbl(n.Substring(10, 1)) + CInt((intPlate * 4)) - 4

                    i = CType(n.Substring(17), Short)
                    chk.Checked = SwitchMatrix(Index, i)


                End If
            End If

        Next

        Dim gbcontrol As Control
        ' The auxiliary boxes use the parsed numbers directly as indices into the virtual arrays.
        For Each gbcontrol In gb_AUX.Controls
            If TypeOf gbcontrol Is CheckBox Then
                Dim chk As CheckBox
                chk = CType(gbcontrol, CheckBox)
                Dim n As String
                n = chk.Name
                If Not n.Contains("chk_") Then Continue For
                If n.Contains("_ON_") Then
                    Index = CType(n.Substring(7), Short)
                    If VirtalSwitchType(Index) = 1 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("_OFF_") Then
                    Index = CType(n.Substring(8), Short)
                    If VirtalSwitchType(Index) = 0 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("_TOGGLE_") Then
                    Index = CType(n.Substring(11), Short)
                    If VirtalSwitchType(Index) = 2 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("_FOLLOW_") Then
                    Index = CType(n.Substring(11), Short)
                    If VirtalSwitchType(Index) = 3 Then
                        chk.Checked = True
                    Else
                        chk.Checked = False

                    End If
                ElseIf n.Contains("Switch") Then
                    Dim Name
                    Name = n
                    Index = CType(n.Substring(10, 1), Short)

                    i = CType(n.Substring(17), Short)
                    chk.Checked = VirtualSwitchMatrix(Index, i)
                End If
            End If
        Next

        MisaNor.bolNoUpdate = False

    End Sub

    ''' <summary>
    ''' Makes the NO and NC boxes of each auxiliary pair mutually exclusive.
    ''' </summary>
    Private Sub chk_Aux_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                        chk_AUX_NO_1.CheckedChanged, chk_AUX_NC_1.CheckedChanged, _
                        chk_AUX_NO_2.CheckedChanged, chk_AUX_NC_2.CheckedChanged

        Dim chk As CheckBox
        chk = sender


        'if uncheckd no nothing
        If Not chk.Checked Then Exit Sub

        If MisaNor.bolNoUpdate Then Exit Sub

        'If checked then uncheck others
        Dim Name As String
        Name = chk.Name
        ' Names not listed here change nothing.
        Select Case Name
            Case Is = "chk_AUX_NO_1"
                chk_AUX_NC_1.Checked = False
            Case Is = "chk_AUX_NO_2"
                chk_AUX_NC_2.Checked = False
            Case Is = "chk_AUX_NC_1"
                chk_AUX_NO_1.Checked = False
            Case Is = "chk_AUX_NC_2"
                chk_AUX_NO_2.Checked = False
        End Select


    End Sub

End Class
