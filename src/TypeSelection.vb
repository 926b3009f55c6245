Partial Module TypeSelection


    ''' <summary>
    ''' Resets all three status labels to the no-device state.
    ''' </summary>
    Public Sub NoDeviceConnected()
        MisaNor.lblDeviceConnected.Text = "Not Connected"
        MisaNor.lblDeviceType.Text = "Type :None"
        MisaNor.lblDeviceVersion.Text = "Version :"
    End Sub


End Module
