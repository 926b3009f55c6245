' Stand-in for the FTDI D2XX driver module D2XX_Unit_NET (a device driver that these machines do
' not have). It reports one TTL232R cable for each line of the stand-in device that the program can
' open as COM<n> from its current folder (a link ./COM<n>), and no cable when there is none.
Module D2XX_Unit_NET

    Public FT_Device_Count As Short
    Public FT_Serial_Number As String
    Public FT_Description As String
    Public FT_ComPort As Integer

    Private Ports As New List(Of Integer)

    Public Function GetFTDeviceCount() As Short
        Ports.Clear()
        For Each f In System.IO.Directory.GetFileSystemEntries(".", "COM*")
            Dim n As Integer
            If Integer.TryParse(System.IO.Path.GetFileName(f).Substring(3), n) Then Ports.Add(n)
        Next
        FT_Device_Count = Ports.Count
        Return 0
    End Function

    Public Function GetFTDeviceSerialNumber(ByVal Index As Integer) As Short
        FT_Serial_Number = "STANDIN" & Ports(Index)
        Return 0
    End Function

    Public Function GetFTDeviceDescription(ByVal Index As Integer) As Short
        FT_Description = "TTL232R-3V3"
        Return 0
    End Function

    Public Function Open_USB_Device_By_Index(ByVal Index As Integer) As Short
        Return 0
    End Function

    Public Function GetFT_ComPort(ByVal Index As Integer) As Short
        FT_ComPort = Ports(Index)
        Return 0
    End Function

    Public Function Close_USB_Device() As Short
        Return 0
    End Function

End Module
