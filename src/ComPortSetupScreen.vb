Imports System.IO

Public Class ComPortSetupScreen
    Dim PortsList As String()

    Private Sub ComPortSetupScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bolSuccess As Boolean

        bolSuccess = GetPortList()

        ' The combo list is filled from this query, so its indices match PortsList.
        PortsList = IO.Ports.SerialPort.GetPortNames

        PortNameList.Items.Clear()
        PortNameList.Items.AddRange(PortsList)

        If PortsList.Length = 0 Then
            MisaNor.cmdConnect.Enabled = False
            MisaNor.cmdWrite.Enabled = False
        Else
            MisaNor.cmdConnect.Enabled = True
            MisaNor.cmdWrite.Enabled = True
            MisaNor.cmdConnectToPlate.Enabled = True
        End If
        'see if there is a default com port in the settings file
        'use this to make default port selection

        Dim intIndex As Object
        ' FindStringExact matches the whole name and returns -1 when no item equals the saved name. The
        ' index is used into PortsList, which holds the same items in the same order.
        intIndex = PortNameList.FindStringExact(My.Settings.ComportName)
        If intIndex = CInt(-1) Then
            'nothing found - do nothing

        Else
            ' Setting Text to a listed item selects it. That raises SelectedIndexChanged, which
            ' applies and saves the port.
            PortNameList.Text = PortsList(CInt(intIndex))
        End If

    End Sub

    Private Sub PortNameList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortNameList.SelectedIndexChanged
        Dim strComPort As String

        ' The port name is changed only while the port is closed, so an open link is dropped
        ' first.
        If MisaNor.ComPort.IsOpen = True Then MisaNor.ComPort.Close()
        strComPort = PortNameList.SelectedItem.ToString
        MisaNor.ComPort.PortName = strComPort
        'set com port name in My settings

        My.Settings.ComportName = strComPort
        Exit Sub
    End Sub

    Private Function GetPortList() As Boolean
        'display error message if no ports when the screen loads
        Dim strPortNames As String() = IO.Ports.SerialPort.GetPortNames

        If MisaNor.ComPort.IsOpen = True Then MisaNor.ComPort.Close()
        If strPortNames.Length = 0 Then
            Try
                For x As Integer = 0 To PortsList.Length - 1
                    PortsList(x) = ""
                Next
            Catch ex As Exception
                MessageBox.Show("Please ensure that a BRAVEBEX USB Interface is conected to this computer and try again.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
            End Try
            Return False
        End If
        Return True
    End Function

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub
End Class
