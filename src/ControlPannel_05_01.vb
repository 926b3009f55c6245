''' <summary>
''' A settings panel that converts between a 128-entry array of two-digit hex strings and its radio
''' buttons. LoadData reads the version bytes, the address at index 16 and, for version "06a" only,
''' the type at index 17. It also shows or hides the type group. GetData rebuilds the array from
''' SetFactoryDefaults, writes indexes 16 and 17, and assigns the result to MisaNor.DisplayMemory.
''' SetFactoryDefaults picks its version bytes from the type group's visibility, so LoadData should
''' run before GetData to keep the header matching.
''' </summary>
Public Class ControlPannel_05_01

#Region "Group Variables & Constants"
#End Region

#Region "Class Functions"

    Public Function LoadData(ByVal Data() As String) As Boolean
        ' Each of Data(1) to Data(3) is parsed as hex and turned into one character, giving a
        ' three-character version string.
        Dim vertion As String = Convert.ToChar(Convert.ToInt16(Data(1), 16)) & Convert.ToChar(Convert.ToInt16(Data(2), 16)) & Convert.ToChar(Convert.ToInt16(Data(3), 16))

        Dim ConfigSetting As String = Data(16)
        ' The address is stored as hex, so "0A" gives 10.
        Dim AddressLoc As Int16 = Convert.ToInt16(ConfigSetting, 16)

        Dim loopControl As RadioButton
        For Each loopControl In gb_Address.Controls
            Dim gb_loopControl As RadioButton = loopControl
            ' The loop casts every control in gb_Address to RadioButton and takes its number from
            ' the name after the first three characters, so address 10 selects the button whose
            ' name ends in 10.
            Dim addr_code As Int16 = gb_loopControl.Name.Substring(3)
            If AddressLoc = addr_code Then
                gb_loopControl.Checked = True
            Else
                gb_loopControl.Checked = False
            End If
        Next

        'Check if we have the new 06a version here
        If vertion = "06a" Then
            ' This visibility also decides which version bytes SetFactoryDefaults writes when
            ' GetData runs later.
            gb_Type.Visible = True
            Dim RadioButton As String = Data(17)
            Select Case RadioButton
                Case "00"
                    rbDisable.Checked = True
                Case "01"
                    rbAddress.Checked = True
                Case "02"
                    rbNoAddress.Checked = True
                Case Else
                    rbAddress.Checked = True ' force 06a is required for message alert
            End Select

        Else
            gb_Type.Visible = False
            ' Checking rbAddress also fires its handler, which enables the address group.
            rbAddress.Checked = True

        End If


        Return True
    End Function
    Public Function GetData() As Boolean
        Dim Data(127) As String

        ' Every byte except 16 and 17 comes back at its default value.
        Data = SetFactoryDefaults(False, False)

        ' Save the address
        Dim AddressLoc As Int16 = 0
        Dim loopControl As RadioButton

        For Each loopControl In gb_Address.Controls
            Dim gb_loopControl As RadioButton = loopControl
            Dim addr_code As Int16 = gb_loopControl.Name.Substring(3)
            If gb_loopControl.Checked = True Then
                ' If no button is checked, the address stays 0 and is written as "00".
                AddressLoc = addr_code
            End If
        Next
        ' X2 gives two uppercase hex digits, so 10 becomes "0A".
        Data(16) = AddressLoc.ToString("X2")

        ' Save the type
        If rbDisable.Checked = True Then
            Data(17) = "00"
        ElseIf rbAddress.Checked = True Then
            Data(17) = "01"
        ElseIf rbNoAddress.Checked = True Then
            Data(17) = "02"
        Else
            ' This fallback writes "01" when no type button is checked.
            Data(17) = "01"
        End If


        'Send the packet back to main program
        MisaNor.DisplayMemory = Data

        Return True
    End Function
    ''' <summary>
    ''' Returns 128 strings. Passing ForceVersion_06a as True leaves gb_Type visible, so later calls
    ''' also produce the typed header.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean, ByVal ForceVersion_06a As Boolean) As Array
        Dim Data(127) As String

        Dim loop1 As Integer
        For loop1 = 0 To 127
            ' Any byte not set below stays "FF".
            Data(loop1) = "FF"
        Next

        If ForceVersion_06a = True Then
            gb_Type.Visible = True
        End If


        If gb_Type.Visible = False Then
            Data(0) = "05" ' Hdr
            Data(1) = "30" ' Version
            Data(2) = "31" ' Version
            Data(3) = "20" ' Version
        Else
            'This is the only version with a type
            'Therefore, we are only looking for a change of revision
            Data(0) = "05" ' Hdr
            Data(1) = "30" ' Version
            Data(2) = "36" ' Version
            Data(3) = "61" ' Version
        End If
        Data(16) = "01" ' Factory address
        Data(112) = "AA" ' Checksum

        Return Data
    End Function
#End Region

    ''' <summary>
    ''' The Disable and NoAddress types both lock the address group; only rbAddress unlocks it.
    ''' </summary>
    Private Sub rbDisable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDisable.CheckedChanged
        If rbDisable.Checked Then
            gb_Address.Enabled = False

        End If
    End Sub

    Private Sub rbAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAddress.CheckedChanged
        If rbAddress.Checked Then
            gb_Address.Enabled = True

        End If
    End Sub

    Private Sub rbNoAddress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNoAddress.CheckedChanged
        If rbNoAddress.Checked Then
            gb_Address.Enabled = False
        End If
    End Sub
End Class
