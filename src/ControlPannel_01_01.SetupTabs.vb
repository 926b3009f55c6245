' Rebuilds the tab strip on the panel instance that MisaNor holds so that it matches the
' output-type code stored in MisaNor.UnitMemory. The label text and the set of tab pages depend on
' three inputs: that code, whether the caller passes "Merlin" and, for some codes,
' MisaNor.FirmwareVersion. The pages themselves are kept as fields on MisaNor (TabStore_01_01_0,
' _1 and _2). Each recognised code first clears the TabControl and then re-adds a subset of those
' pages in ascending order. Codes that are not listed leave both the tabs and the label exactly as
' they were.
Partial Public Class ControlPannel_01_01
    Inherits System.Windows.Forms.UserControl

#Region " Procedures "

    ''' <summary>
    ''' Each recognised code produces one of three page sets: 0,1,2; 0,1; or 0,2. A fourth set is
    ''' only page 0, in the non-Merlin firmware case. strInputType is compared with the exact
    ''' literal "Merlin". Any other value, including an empty string or Nothing, takes the Else
    ''' path. The method works on MisaNor.ControlPannel_01_01 rather than on Me, so calling it from
    ''' a different instance still changes the one that MisaNor holds.
    ''' </summary>
    Private Sub SetupTabs(ByVal strInputType As String)

        ' Inside the With, .UnitMemory and .FirmwareVersion are read from MisaNor, while the
        ' controls are still named in full.
        With MisaNor

            Dim InputType As String = .UnitMemory(H72_Output_Condition_Type)

            ' Codes are matched as exact two-character strings. Values such as "07" or "0A" match
            ' no Case, so nothing is cleared or added, and the tabs from the previous call stay on
            ' screen.
            Select Case .UnitMemory(H72_Output_Condition_Type)

                ' The label is set once, before the branch, so both input types show the same
                ' device text. Merlin gets the extra page 2; other input types get pages 0 and 1.
                Case "00"
                    'TABS - This is Twin 1-10 and Relay
                    MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"
                    If strInputType = "Merlin" Then

                        ' Clear runs before the adds so that repeated calls replace the pages
                        ' instead of piling them up. The order of the Add calls is the
                        ' left-to-right tab order the user sees.
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        'TABS - This is Twin 1-10 and Relay
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                    End If

                ' Here the label is set inside each branch, because the Merlin text adds "Dimmer".
                ' Merlin shows pages 0 and 2 and skips page 1.
                Case "01"
                    'TABS - This is Quad 2KW Dimmer
                    If strInputType = "Merlin" Then
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        'TABS - This is Quad 2KW
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW"
                        ' Page 0 is always added. Page 1 depends on the firmware test below, so
                        ' this branch can end up with a single tab.
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        ' Only an exact match on "DBI_01f" suppresses page 1. Any other
                        ' FirmwareVersion string, including an empty one, keeps it. Example: code
                        ' "01", a non-Merlin input and that firmware give one tab; change any one
                        ' of the three and the result has two tabs.
                        If .FirmwareVersion <> "DBI_01f" Then          'Add to handle new firmware 01f
                            MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        End If
                    End If

                ' Follows the same layout as code "00": a shared label, then three pages for
                ' Merlin or pages 0 and 1 otherwise.
                Case "02"
                    'TABS - This is Twin DSI/DALI
                    MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI"
                    If strInputType = "Merlin" Then

                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else

                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                    End If

                ' Has the same tab logic as code "01", including the firmware test. The only
                ' difference is that both branches set the identical label text.
                Case "03"
                    'TABS - This is Quad 1KW
                    If strInputType = "Merlin" Then

                        MisaNor.lblDeviceType.Text = "Type: Quad 1KW"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        MisaNor.lblDeviceType.Text = "Type: Quad 1KW"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        If .FirmwareVersion <> "DBI_01f" Then          'Add to handle new firmware 01f
                            MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        End If
                    End If

                ' This is the one recognised code that ignores both strInputType and
                ' FirmwareVersion. It always shows pages 0 and 2 under the same label.
                Case "04"
                    'TABS - This is Quad 2KW - This is for Firmware without Output Override State
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW Merlin Dimmer"
                    MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                    MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                    MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                ' Produces the same tabs as code "01". Both branches set the same label, and only
                ' the non-Merlin branch applies the firmware test.
                Case "05"
                    'TABS - This is Quad 2KW Dimmer
                    If strInputType = "Merlin" Then

                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        'TABS - This is Quad 2KW - This is for Firmware without Output Override State
                        MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        If .FirmwareVersion <> "DBI_01f" Then          'Add to handle new firmware 01f
                            MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        End If
                    End If
                ' Follows the same layout as codes "00" and "02", with its own label text.
                Case "06"
                    'TABS - This is Quad DSI/DALI
                    MisaNor.lblDeviceType.Text = "Type: Quad DSI/DALI"
                    If strInputType = "Merlin" Then

                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                    End If


                ' Reproduces code "00" exactly, both label and pages. Two different memory values
                ' therefore lead to an identical screen.
                Case "08"
                    'TABS - This is Twin 1-10 and Relay
                    MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"
                    If strInputType = "Merlin" Then

                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        'TABS - This is Twin 1-10 and Relay
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)

                    End If
                ' The label text depends on the input type here as well. The non-Merlin text also
                ' mentions switch mode.
                Case "09"
                    'TABS - This is Twin 5KW Dimmer
                    If strInputType = "Merlin" Then
                        MisaNor.lblDeviceType.Text = "Type: Twin 5KW Dimmer"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        'TABS - This is Twin 5KW 
                        MisaNor.lblDeviceType.Text = "Type: Twin 5KW/Switch Mode Dimmer"
                        ' In the non-Merlin branch, as in codes "01", "03" and "05", page 1 is
                        ' only kept when the firmware is not "DBI_01f".
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        If .FirmwareVersion <> "DBI_01f" Then          'Add to handle new firmware 01f
                            MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        End If
                    End If

                ' Has the same structure as code "03": one label for both branches, pages 0 and 2
                ' for Merlin, and otherwise page 0 plus page 1 subject to the firmware test.
                Case "0B"
                    'TABS - This is Twin 3KW
                    If strInputType = "Merlin" Then

                        MisaNor.lblDeviceType.Text = "Type: Twin 3KW"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        MisaNor.lblDeviceType.Text = "Type: Twin 3KW"
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        If .FirmwareVersion <> "DBI_01f" Then          'Add to handle new firmware 01f
                            MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        End If
                    End If
                ' Follows the same three-page or two-page pattern as codes "00", "02", "06" and
                ' "08", with its own label. This is the last recognised code; any value after it
                ' falls out of the Select with no change.
                Case "0C"
                    'TABS - This is Quad 1-10 and Relay
                    MisaNor.lblDeviceType.Text = "Type: Quad 1-10/Relay"
                    If strInputType = "Merlin" Then

                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_2)

                    Else
                        'TABS - This is Quad 1-10 and Relay
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Clear()
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_0)
                        MisaNor.ControlPannel_01_01.TabControl1.TabPages.Add(MisaNor.TabStore_01_01_1)

                    End If

            End Select

        End With

    End Sub

#End Region

End Class
