' Chooses which of three shared tab pages this control shows, and what device label MisaNor
' displays, from a device type code held in MisaNor's unit memory. SetupTabs reads that code and
' picks the matching case. It then writes the label text and rebuilds TabControl1 from the pages
' MisaNor stores. The caller's input type decides whether the third page appears, and on several
' types a firmware version check can drop the second page. The memory and firmware values are only
' read here, so MisaNor must hold them before the call.
Imports System
Imports System.IO.Ports
Imports System.Threading.Thread

Partial Public Class ControlPannel_01_01g
    Inherits UserControl

#Region "Sub Functions"
    '__________________________________________________________________________________________________Setup Tabs based on DeviceType
    Private Sub SetupTabs(ByVal strInputType As String)
        ' Offset &H72 is taken as a two-character text code such as "0B", and each case compares
        ' against exactly that text. A code with no matching case, for example "07" or "0A",
        ' leaves both the label and the current tab pages as they were. strInputType is only ever
        ' compared with "Merlin", and any other value takes the Else branch.
        Dim DeviceType As String = MisaNor.UnitMemory(&H72)
        Select Case DeviceType
            ' The label is set before the branch because both input types share it. Merlin shows
            ' pages 0, 1 and 2, while any other input shows only pages 0 and 1.
            Case "00" 'QSDB2TO
                MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"
                If strInputType = "Merlin" Then
                    ' Clearing before adding means pages are not appended to whatever an earlier
                    ' call left, so repeated calls give the same page list.
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If
            ' Unlike code "00", Merlin here shows page 0 and page 2 and leaves out page 1. The
            ' label text also differs between the two branches.
            Case "01" 'QSDB4DIM
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    ' Example: if FirmwareVersion is exactly "DBI_01f", a non-Merlin input shows
                    ' only page 0. Any other version string shows pages 0 and 1.
                    If MisaNor.FirmwareVersion <> "DBI_01f" Then
                        TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    End If
                End If
            ' Tabs follow the same pattern as code "00": three pages for Merlin and two otherwise.
            Case "02" 'QSDB2DD
                MisaNor.lblDeviceType.Text = "Type: Twin DSI/DALI"
                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If
            ' Both branches write the same label, so only the page list depends on the input type.
            ' Merlin gets pages 0 and 2, and other input gets page 0 plus page 1 unless the
            ' firmware is "DBI_01f".
            Case "03" 'QSDB4
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Quad 1KW"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Quad 1KW"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    If MisaNor.FirmwareVersion <> "DBI_01f" Then
                        TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    End If
                End If
            ' Code "04" ignores strInputType entirely. Every caller gets the same label and pages
            ' 0 and 2.
            Case "04"
                MisaNor.lblDeviceType.Text = "Type: Quad 2KW Merlin Dimmer"
                TabControl1.TabPages.Clear()
                TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
            ' Pages follow the same rule as code "01". However, the label is "Quad 2KW Dimmer" for
            ' both input types, where "01" shortens it for non-Merlin input.
            Case "05" 'QSDB4DIM
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Quad 2KW Dimmer"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    If MisaNor.FirmwareVersion <> "DBI_01f" Then
                        TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    End If
                End If
            ' Same page pattern as code "00", with its own fixed label.
            Case "06" 'QSDB4DD
                MisaNor.lblDeviceType.Text = "Type: Quad DSI/DALI"
                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If
            ' Behaves exactly like code "00", including the same label text.
            Case "08" 'QSDB2TO (NEW, With Relay)
                MisaNor.lblDeviceType.Text = "Type: Twin 1-10/Relay"
                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If
            ' The label depends on the input type. Non-Merlin input gets the longer "Switch Mode"
            ' text, and page 1 is still subject to the firmware check.
            Case "09" 'QSDIM2HP
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Twin 5KW Dimmer"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Twin 5KW/Switch Mode Dimmer"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    If MisaNor.FirmwareVersion <> "DBI_01f" Then
                        TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    End If
                End If
            ' Same branch layout as code "03", with a shared label and the firmware check on page
            ' 1 in the Else branch.
            Case "0B" 'QSDB2 (3KW)
                If strInputType = "Merlin" Then
                    MisaNor.lblDeviceType.Text = "Type: Twin 3KW"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    MisaNor.lblDeviceType.Text = "Type: Twin 3KW"
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    If MisaNor.FirmwareVersion <> "DBI_01f" Then
                        TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    End If
                End If
            ' Pages match code "00": three for Merlin, two otherwise. The label is set once before
            ' the branch.
            Case "0C" 'QSDB4 (NEW, With Relay)
                MisaNor.lblDeviceType.Text = "Type: Quad 1-10/Relay"
                If strInputType = "Merlin" Then
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_2)
                Else
                    TabControl1.TabPages.Clear()
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_0)
                    TabControl1.TabPages.Add(MisaNor.TabStore_01_01g_1)
                End If
        End Select
    End Sub

#End Region

End Class
