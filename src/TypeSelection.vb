Partial Module TypeSelection

    ''' <summary>
    ''' Index of the output condition type byte in the 01_01 memory image.
    ''' </summary>
    Public Const H72_Output_Condition_Type As Integer = &H72

    ''' <summary>
    ''' Resets all three status labels to the no-device state.
    ''' </summary>
    Public Sub NoDeviceConnected()
        MisaNor.lblDeviceConnected.Text = "Not Connected"
        MisaNor.lblDeviceType.Text = "Type :None"
        MisaNor.lblDeviceVersion.Text = "Version :"
    End Sub

    ''' <summary>
    ''' Hides every device panel. True also hides the memory and QS200 bus panels.
    ''' </summary>
    Public Sub HideAllTypes(ByVal bolAll As Boolean)
        With MisaNor
            For Each panel As Control In DevicePanels()
                panel.Visible = False
            Next
            .cmdNextUnit.Visible = False
            .ResetFactoryDefaultsToolStripMenuItem.Enabled = False
            If bolAll Then
                .ControlPannel_QS200Output1.Visible = False
                .ControlPannel_Memory.Visible = False
                .bolMemory = False
            End If
        End With
    End Sub

    Private Function DevicePanels() As Control()
        With MisaNor
            Return New Control() {.ControlPannel_01_01, .ControlPannel_01_01g, .ControlPannel_01_01j, .ControlPannel_01_01m, _
                .ControlPannel_01_02, .ControlPannel_01_03, .ControlPannel_01_03b, .ControlPannel_02_01, .ControlPannel_02_06, _
                .ControlPannel_02_07, .ControlPannel_02_07a, .controlPannel_02_07c, .ControlPannel_03_01, .ControlPannel_03_03e, _
                .ControlPlate_04_01, .ControlPannel_05_01}
        End With
    End Function

    ''' <summary>
    ''' Finds the panel for the device identity in Data(0) to Data(3), sets the status labels and
    ''' FirmwareVersion, and shows the panel loaded with Data. False for an unknown identity.
    ''' </summary>
    Public Function GetDeviceType(ByVal Data() As String) As Boolean
        Dim id As String = Data(0) & Data(1) & Data(2) & Data(3)
        Dim panel As Object
        Dim strType As String = Nothing
        With MisaNor
            Select Case id
                Case "01303162", "01303163", "01303164", "01303165", "01303166" : panel = .ControlPannel_01_01
                Case "01303167" : panel = .ControlPannel_01_01g
                Case "0130316A" : panel = .ControlPannel_01_01j
                Case "0130316D" : panel = .ControlPannel_01_01m
                Case "01303220" : panel = .ControlPannel_01_02 : strType = "Type: Quad 3KW Dimmer"
                Case "01303320" : panel = .ControlPannel_01_03
                Case "01303362" : panel = .ControlPannel_01_03b : strType = "Type: 8Ch DSI/DALI"
                Case "02303420" : panel = .ControlPannel_02_01 : strType = "Type: LCM 20-8 Relay"
                Case "02303620" : panel = .ControlPannel_02_06 : strType = "Type: LCMD 16-8 Relay"
                Case "02303720", "02303820" : panel = .ControlPannel_02_07
                Case "02303761" : panel = .ControlPannel_02_07a
                Case "02303763" : panel = .controlPannel_02_07c : strType = "Type: LCMC 16-8 Relay"
                Case "03303120", "03303320" : panel = .ControlPannel_03_01 : strType = "Type: Mini Switch System LCM 16-8 Relay"
                Case "03303365" : panel = .ControlPannel_03_03e : strType = "Type: Mini Switch System"
                Case "04303120" : panel = .ControlPlate_04_01
                Case "05303120", "05303661" : panel = .ControlPannel_05_01 : strType = "Type: Micro Gateway"
                Case Else
                    NoDeviceConnected()
                    .FirmwareVersion = ""
                    Return False
            End Select

            ' The panels compare FirmwareVersion and the labels while LoadData runs, so they are
            ' set first.
            Dim strPrefix As String = ""
            Select Case Data(0)
                Case "01" : strPrefix = "DBI_"
                Case "02" : strPrefix = "LCM_"
                Case "03" : strPrefix = "MSS_R"
                Case "05" : strPrefix = "GW_"
            End Select
            Dim V As String = strPrefix
            For i = 1 To 3
                V &= Chr(Convert.ToInt32(Data(i), 16))
            Next
            .FirmwareVersion = V
            .lblDeviceConnected.Text = "Connected"
            .lblDeviceVersion.Text = "Version: " & V
            .lblDeviceType.Text = If(strType, "Type: " & V)

            ' A memory panel on screen stays there, showing the new bytes.
            If .ControlPannel_Memory.Visible Then
                .ControlPannel_Memory.ShowMemory()
                Return True
            End If

            HideAllTypes(True)
            panel.LoadData(Data)
            panel.Visible = True

            Select Case id
                Case "02303420", "02303620", "03303120", "03303320"
                    .ResetFactoryDefaultsToolStripMenuItem.Enabled = True
                    ' Setup Next Module chains LCMD 16-8 units, as cmdNextUnit_Click expects.
                    .cmdNextUnit.Visible = (id = "02303620")
                Case "01303162", "01303163"
                    .cmdNextUnit.Visible = (Data(12) <> "00")
                Case "01303167"
                    .cmdNextUnit.Visible = Not .ControlPannel_01_01g.rbMerlin.Checked
            End Select
        End With
        Return True
    End Function

    ''' <summary>
    ''' Builds DisplayMemory from the visible device panel. False when no device panel is shown.
    ''' </summary>
    Public Function GetData() As Boolean
        For Each panel As Object In DevicePanels()
            If panel.Visible Then Return panel.GetData()
        Next
        Return False
    End Function

End Module
