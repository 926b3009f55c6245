' Picks which stored tab pages the control's TabControl shows and what device-type label appears,
' based on a two-character type code read from MisaNor.UnitMemory(114) and on whether the caller
' passes "Merlin". Each matched code first clears the TabControl and then re-adds the pages from
' MisaNor in a fixed order, so pages are shared objects moved in and out rather than created here.
' For most codes the "Merlin" branch shows pages 0, 2 and 3 or all four, while every other input
' type gets pages 0, 1 and 3.
Partial Public Class ControlPannel_01_01m
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Any strInputType other than exactly "Merlin", including an empty string or a different
    ''' casing, takes the Else branch of each case.
    ''' </summary>
    Private Sub SetupTabs(ByVal strInputType As String)

        With MisaNor

        Dim stemp As String = .UnitMemory(114)

        ' The code is matched as a string, so it must be exactly two characters in this form, such
        ' as "0B". Codes with no Case here, such as "07" or "0A", leave both the label and the
        ' current tab pages unchanged.
        Select Case .UnitMemory(114)

            ' Code "00" with "Merlin" shows all four pages, 0 through 3; any other input type
            ' drops page 2.
            Case Is = "00"
            'Type = 00 - Twin 1-10/Relay
                MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"

                If strInputType = "Merlin" Then

                    ' Clearing before adding lets the same stored pages be re-added in a new order
                    ' on each call, without duplicates piling up from an earlier setup.
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)


                End If

            ' The label differs by input type here: "Merlin" gives "Type: Quad 2KW Dimmer" and
            ' other inputs give "Type: Quad 2KW". Unlike code "00", the Merlin branch skips page 1
            ' and shows pages 0, 2 and 3.
            Case Is = "01"
            'Type = 01 - Quad 2KW Dimmer
                If strInputType = "Merlin" Then

                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Code "02" follows the same pattern as "00": one label for both branches, all four
            ' pages for "Merlin", and pages 0, 1 and 3 otherwise.
            Case Is = "02"
            'Type = 02 - Twin DSI/DALI
                MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI"

                If strInputType = "Merlin" Then

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Both branches set the same label, so only the page set depends on the input type:
            ' pages 0, 2 and 3 for "Merlin", and pages 0, 1 and 3 otherwise.
            Case Is = "03"
            'Type = 03 - Quad 1KW
                If strInputType = "Merlin" Then

                    MisaNor.lblDeviceType.Text = "Type: Quad 1KW"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    MisaNor.lblDeviceType.Text = "Type: Quad 1KW"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Code "04" ignores strInputType entirely and always shows pages 0, 2 and 3.
            Case Is = "04"
            'Type = 04 - Quad 2KW Merlin Dimmer
                MisaNor.lblDeviceType.Text = "Type: Quad 2KW Merlin Dimmer"
                Me.TabControl1.TabPages.Clear()

                TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

            ' The label here depends on the label's earlier value. If a previous call left "Type:
            ' Quad 1KW", for example from code "03", that text is kept; any other prior text is
            ' replaced with "Type: Quad 2KW Dimmer".
            Case Is = "05"
            'Type = 05 - Quad 2KW Dimmer
                If strInputType = "Merlin" Then

                    ' Comparing against the current label text makes the result depend on call
                    ' order, so two calls with the same code can display different labels.
                    If (MisaNor.lblDeviceType.Text <> "Type: Quad 1KW") Then
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    End If

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    ' Same label rule as the Merlin branch; only the page set differs, with pages
                    ' 0, 1 and 3 instead of 0, 2 and 3.
                    If (MisaNor.lblDeviceType.Text <> "Type: Quad 1KW") Then
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    End If
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Code "06" shows all four pages for "Merlin" and pages 0, 1 and 3 otherwise, with a
            ' single label for both.
            Case Is = "06"
            'Type = 06 - Quad DSI/DALI
                MisaNor.lblDeviceType.Text = "Type: Quad DSI/DALI"

                If strInputType = "Merlin" Then

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Code "08" repeats the behaviour of "00": the same label and the same two page sets.
            Case Is = "08"
            'Type = 08 - Twin 1-10/Relay
                MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"

                If strInputType = "Merlin" Then

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Worked case: with code "09" and input "Merlin", the label becomes "Type: Twin 5KW
            ' Dimmer" and the tabs are pages 0, 2 and 3. Any other input gets "Type: Twin
            ' 5KW/Switch Mode Dimmer" with pages 0, 1 and 3.
            Case Is = "09"
            'Type = 09 - Twin 5KW Dimmer
                If strInputType = "Merlin" Then

                    MisaNor.lblDeviceType.Text = "Type: Twin 5KW Dimmer"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    MisaNor.lblDeviceType.Text = "Type: Twin 5KW/Switch Mode Dimmer"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Both branches use the same label for code "0B"; only the page set differs.
            Case Is = "0B"
            'Type = 0B - Twin 3KW
                If strInputType = "Merlin" Then

                    MisaNor.lblDeviceType.Text = "Type: Twin 3KW"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    MisaNor.lblDeviceType.Text = "Type: Twin 3KW"
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

            ' Code "0C" gets all four pages for "Merlin", matching "00", "02", "06" and "08"
            ' rather than the dimmer codes.
            Case Is = "0C"
            'Type = 0C - Quad 1-10/Relay
                MisaNor.lblDeviceType.Text = "Type: Quad 1-10/Relay"

                If strInputType = "Merlin" Then

                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_2)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                Else

                    ' In the non-Merlin branch every case in this method ends with pages 0, 1 and
                    ' 3 in that order.
                    Me.TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01m_3)

                End If

        End Select

        End With

    End Sub

End Class
