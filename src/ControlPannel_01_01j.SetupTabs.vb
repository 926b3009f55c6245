' Chooses which stored tab pages TabControl1 shows, and what text MisaNor.lblDeviceType displays,
' from a two-character code in MisaNor.UnitMemory(114) and an input type string. SetupTabs
' rebuilds the tab set from scratch for each recognised code. It clears TabControl1 and re-adds
' pages taken from MisaNor.TabStore_01_01j_0 to _3, so those page objects are shared with MisaNor
' and reused on every call. MisaNor.UnitMemory must already hold the unit's data before the call,
' since index 114 alone decides the layout.
Partial Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Pages 0 and 3 are shown for every recognised code. With strInputType equal to "Merlin",
    ''' codes 00, 02, 06, 08 and 0C show pages 0, 1, 2 and 3, while codes 01, 03, 04, 05, 09 and 0B
    ''' show pages 0, 2 and 3. Any other input type gives pages 0, 1 and 3, except code 04, which
    ''' ignores strInputType and always gives pages 0, 2 and 3. A code with no Case, such as 07 or
    ''' 0A, leaves both the tabs and the label as they were.
    ''' </summary>
    Private Sub SetupTabs(ByVal strInputType As String)

        ' The stored value is matched against two-character string literals such as "0B", not
        ' converted to a number, and there is no Case Else.
        Select Case MisaNor.UnitMemory(114)
            Case "00"
                ' Twin 1-10/Relay
                MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"

                ' Only the string "Merlin" selects the four-page layout; any other value,
                ' including Nothing, takes the Else branch.
                If strInputType = "Merlin" Then
                    ' Clearing first removes the pages an earlier call added, so the result
                    ' depends only on this call's code and input type rather than on what was
                    ' shown before.
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    ' Add appends to the end, so the order of these calls is the left-to-right
                    ' order of the tabs.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    ' Page 3 is added last in every branch of every case, so it is always the
                    ' rightmost tab.
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    ' The non-Merlin layout drops page 2 and keeps pages 0, 1 and 3 in that order.
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' Unlike the twin and DSI/DALI codes, this code sets its label inside each branch
            ' because the text depends on the input type, and its Merlin branch drops page 1
            ' instead of showing all four pages.
            Case "01"
                ' Quad 2KW
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' Code 02 follows the pattern of code 00, setting the label once before the input type
            ' check so that both branches share it.
            Case "02"
                ' Twin DSI/DALI
                MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI"

                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' Both branches write the same label here; only the page set differs, with Merlin
            ' showing 0, 2, 3 and other inputs 0, 1, 3.
            Case "03"
                ' Quad 1KW
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Quad 1KW"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Quad 1KW"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' This code has no input type check, so a non-Merlin input still gets page 2 and never
            ' page 1.
            Case "04"
                ' Quad 2KW Merlin Dimmer
                MisaNor.lblDeviceType.Text = "Type: Quad 2KW Merlin Dimmer"

                TabControl1.TabPages.Clear()

                ' Activate the tabs
                TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
            Case "05"
                ' Quad 2KW Dimmer
                If strInputType = "Merlin" Then
                    ' The current label is tested rather than overwritten. If an earlier call with
                    ' code 03 left "Type: Quad 1KW", it is kept. After code 01 with a non-Merlin
                    ' input, "Type: Quad 2KW" becomes "Type: Quad 2KW Dimmer".
                    If MisaNor.lblDeviceType.Text <> "Type: Quad 1KW" Then
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    End If

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    ' Same label rule as the Merlin branch, so for code 05 the input type changes
                    ' only which of pages 1 and 2 is shown.
                    If MisaNor.lblDeviceType.Text <> "Type: Quad 1KW" Then
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    End If

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' Code 06 gets the same pages as code 02 in both branches; only the label text
            ' differs.
            Case "06"
                ' Quad DSI/DALI
                MisaNor.lblDeviceType.Text = "Type: Quad DSI/DALI"

                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' Code 08 produces the same label and the same pages as code 00 in both branches.
            Case "08"
                ' Twin 1-10/Relay
                MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"

                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' As with code 01, the label depends on the input type, and the Merlin branch shows
            ' page 2 instead of page 1.
            Case "09"
                ' Twin 5KW
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Twin 5KW Dimmer"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Twin 5KW/Switch Mode Dimmer"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' Code 0B gives both branches the same label and, like code 03, changes only the page
            ' set with the input type.
            Case "0B"
                ' Twin 3KW
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Twin 3KW"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Twin 3KW"

                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

            ' This is the last recognised code; it uses the four-page Merlin layout shared with
            ' codes 00, 02, 06 and 08.
            Case "0C"
                ' Quad 1-10/Relay
                MisaNor.lblDeviceType.Text = "Type: Quad 1-10/Relay"

                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_2)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                Else
                    TabControl1.TabPages.Clear()

                    ' Activate the tabs
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_0)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_1)

                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01j_3)
                End If

        End Select
    End Sub
End Class
