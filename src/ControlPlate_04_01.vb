''' <summary>
''' Lets the user read and edit a switching plate's settings over MisaNor's serial port, using a
''' 128-entry array of two-digit hex strings as the plate's memory image. A timer drives the
''' exchange. It sends a prompt character when no bytes are waiting, decodes any reply into the unit
''' memory, and shows that memory through LoadData. GetData goes the other way: it builds an image
''' from the factory defaults and the on-screen values, then raises a flag so the next tick uploads
''' it. MisaNor.bolNoUpdate is raised while code sets controls itself, so the change handlers don't
''' treat that as user edits.
''' </summary>
Public Class ControlPlate_04_01

    ''' <summary>
    ''' True after a reply has decoded successfully; it decides whether the timer sends "&gt;" or
    ''' "&lt;" and whether an upload may happen.
    ''' </summary>
    Dim bolTalkingToPlate As Boolean = False
    Dim bolSendText As Boolean = False
    Dim strData As String = ""
    ''' <summary>
    ''' Set by GetData and cleared by the timer tick that uploads MisaNor.DisplayMemory, so each
    ''' request is written once.
    ''' </summary>
    Dim bolWriteData As Boolean = False

    ''' <summary>
    ''' Expects at least 23 hex strings; a missing index or non-hex text throws from Convert.ToInt16
    ''' before any control changes.
    ''' </summary>
    Public Function LoadData(ByVal Data() As String) As Boolean
        ' Load the data from the unit into the right settings on the screen
        Dim nADC_Retiming_Trigger As Integer
        Dim nLED_Illumination As Integer
        Dim nLED_Backlight As Integer
        Dim nPlateNumber As Integer
        Dim nPlateNumberTens As Integer
        Dim nPlateNumberUnits As Integer
        Dim nPlateNumber2 As Integer

        ' Split out the different components of the data
        nADC_Retiming_Trigger = Convert.ToInt16(Data(16), 16)
        nLED_Illumination = Convert.ToInt16(Data(17), 16)
        nLED_Backlight = Convert.ToInt16(Data(18), 16)
        nPlateNumber2 = Convert.ToInt16(Data(20), 16)
        nPlateNumberTens = Convert.ToInt16(Data(21), 16)
        nPlateNumberUnits = Convert.ToInt16(Data(22), 16)

        ' The plate number is kept as two separate digit bytes, e.g. "03" and "07" give 3*10+7 =
        ' 37.
        nPlateNumber = (nPlateNumberTens * 10) + nPlateNumberUnits

        ' Stops the ValueChanged handler from enabling the write button while these values are set
        ' from the unit.
        MisaNor.bolNoUpdate = True

        Try
            ' A NumericUpDown throws when given a value outside its Minimum..Maximum, so each
            ' catch falls back to the factory default for that setting.
            nudLED_Illumination.Value = nLED_Illumination
        Catch ex As Exception
            nudLED_Illumination.Value = 8
        End Try

        Try
            nudLED_Backlight.Value = nLED_Backlight
        Catch ex As Exception
            nudLED_Backlight.Value = 4
        End Try

        Try
            nudPlateNumber.Value = nPlateNumber
        Catch ex As Exception
            ' A factory image has both digit bytes "00" and so gives 0 here; the catch sets 1
            ' whenever 0 is outside the spinner's range.
            nudPlateNumber.Value = 1
        End Try


        MisaNor.bolNoUpdate = False
        MisaNor.lblDeviceConnected.Text = "Connected"
        MisaNor.lblDeviceType.Text = "Device Type: Switching System Plate"
        MisaNor.lblDeviceVersion.Text = "Version: PLCP_04_01"
        Return True
    End Function


    ''' <summary>
    ''' Building on the factory image means every byte not taken from the screen is reset to its
    ''' default, not kept from the unit's last download.
    ''' </summary>
    Public Function GetData() As Boolean

        ' Get the data from the settings on the screen and push the values into the display memory array so they are available
        ' to be saved to the unit.
        Dim Data(127) As String
        Dim LED_Backlight As Integer
        Dim LED_Illumination As Integer
        Dim PlateNumber As Integer
        Dim PlateNumberTens As Integer
        Dim PlateNumberUnits As Integer

        ' Set the values to their factory defaults
        Data = SetFactoryDefaults(False)

        ' Collect the data from the screen.
        LED_Illumination = nudLED_Illumination.Value
        LED_Backlight = nudLED_Backlight.Value
        PlateNumber = nudPlateNumber.Value

        ' Split out the parts of the Number into 2 numbers.
        PlateNumberTens = PlateNumber \ 10 ' Works out the tens digit
        PlateNumberUnits = PlateNumber - (PlateNumberTens * 10) 'Units digit


        ' push the data into the memory.
        Data(17) = LED_Illumination.ToString("X2")
        Data(18) = LED_Backlight.ToString("X2")

        Data(21) = PlateNumberTens.ToString("X2")
        Data(22) = PlateNumberUnits.ToString("X2")

        ' Save the data back into the form variable and return.
        MisaNor.DisplayMemory = Data

        ' Throw a flag up so the timer writes the data to the plate
        bolWriteData = True

        Return True

    End Function


    ''' <summary>
    ''' Builds a fresh 128-entry image, all "FF" except the fixed header bytes and the setting
    ''' bytes. With True it also shows the defaults through LoadData before returning the image.
    ''' </summary>
    Public Function SetFactoryDefaults(ByVal LoadDataToScreen As Boolean) As Array
        ' Set the default values for the unit.
        Dim Data(127) As String
        Dim icount As Integer
        For icount = 0 To 127
            Data(icount) = "FF"
        Next
        Data(0) = "04"
        Data(1) = "30"
        Data(2) = "31"
        Data(3) = "20"


        ' Set defaults
        Data(16) = "01" ' ADC Retiming Trigger
        Data(17) = "08"  ' LED Illumination trigger
        Data(18) = "04"  ' LED Backlight illumination
        Data(20) = "01"
        Data(21) = "00"  ' Plate Number (Tens number)
        Data(22) = "00"  ' Plate Number (Units number)


        Data(112) = "AA"


        If LoadDataToScreen Then
            LoadData(Data)
        End If

        Return Data


    End Function


    ''' <summary>
    ''' On each tick it sends at most one thing, and only when nothing is waiting to be read. It
    ''' sends "&gt;" until a reply decodes, then the pending upload if one is flagged, otherwise
    ''' "&lt;".
    ''' </summary>
    Private Sub tmrOutputTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrOutputTimer.Tick
        Dim bolSuccess As Boolean
        Dim nbytesinput As Integer
        With MisaNor
            ' Write a text out to the com port if no data waiting
            If .ComPort.BytesToRead <= 0 Then
                If bolTalkingToPlate = False Then
                    .ComPort.Write(">")
                ElseIf bolWriteData Then
                    ' Cleared before sending, so a failed upload is not retried on its own; the
                    ' user must request it again.
                    bolWriteData = False
                    Dim oSuccess As Object = SendIntelHexFile(MisaNor.DisplayMemory, 128)
                    If oSuccess = True Then
                        MessageBox.Show("Settings upload successful", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Both outcomes clear the talking state, so later ticks send ">" again and
                        ' wait for a new reply from the plate.
                        bolTalkingToPlate = False
                        lbl_Instructions_2.Visible = True
                    Else ' failed to upload data.
                        MessageBox.Show("Error in settings upload, some settings may of been lost, please try again.", "Almetec Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        bolTalkingToPlate = False
                        lbl_Instructions_2.Visible = True
                    End If
                Else
                    .ComPort.Write("<")
                End If

            End If
            ' Gives the plate time to answer the character just sent before the port is checked.
            System.Threading.Thread.Sleep(100)
            ' If there is data, get it and try to process it.
            If .ComPort.BytesToRead > 0 Then
                nbytesinput = 0
                ' Keeps waiting 50 ms while the byte count still grows, so a reply that arrives in
                ' pieces is read whole by ReadExisting.
                Do While nbytesinput <> .ComPort.BytesToRead
                    nbytesinput = .ComPort.BytesToRead
                    System.Threading.Thread.Sleep(50)
                Loop
                Dim indata As String = .ComPort.ReadExisting()
                strData = indata
                bolSuccess = DecodeIntelHexFromUnit((strData))
                If bolSuccess = True Then
                    bolTalkingToPlate = True
                    gb_PlateSettings.Enabled = True
                    ' Fills the screen from MisaNor.UnitMemory once decoding has succeeded.
                    LoadData(.UnitMemory)
                    cmd_SearchPlate.Enabled = True
                    lbl_Instructions_3.Visible = True

                    MessageBox.Show("Settings download successfull.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' A reply that fails to decode disables the settings until a later reply
                    ' decodes.
                    bolTalkingToPlate = False
                    gb_PlateSettings.Enabled = False
                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Drops the connection state so the running timer goes back to sending "&gt;" and looks for a
    ''' plate again.
    ''' </summary>
    Private Sub cmd_SearchPlate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_SearchPlate.Click
        bolTalkingToPlate = False
        gb_PlateSettings.Enabled = False
        lbl_Instructions_2.Visible = True
        cmdWriteData.Enabled = False
        cmd_SearchPlate.Enabled = False

        MisaNor.lblDeviceConnected.Text = "Not Connected"
        MisaNor.lblDeviceType.Text = "Device Type: None"
        MisaNor.lblDeviceVersion.Text = "Version: None"
    End Sub

    Private Sub cmdWriteData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteData.Click
        ' Get the data from the plate settings form and send it up to the controller.
        GetData()
        cmdWriteData.Enabled = False
        cmd_SearchPlate.Enabled = False
    End Sub

    ''' <summary>
    ''' Toggles polling; stopping also clears the talking state, so a restart begins again with
    ''' "&gt;".
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdStart.Click

        With MisaNor.ControlPlate_04_01
            If .tmrOutputTimer.Enabled = True Then
                .tmrOutputTimer.Enabled = False
                bolTalkingToPlate = False
                .cmdStart.Text = "Start"
                .gb_PlateSettings.Enabled = False
                .cmd_SearchPlate.Enabled = False
                lbl_Instructions_1.Visible = True
            Else
                .tmrOutputTimer.Enabled = True
                .cmdStart.Text = "Stop"
                .cmd_SearchPlate.Enabled = False
                .cmdWriteData.Enabled = False
                lbl_Instructions_2.Visible = True
            End If
        End With

    End Sub

    ''' <summary>
    ''' One handler serves all three spinners; any change the user makes enables the write button.
    ''' The Try exits quietly if reading MisaNor's flag throws.
    ''' </summary>
    Private Sub nudPlateNumber_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudPlateNumber.ValueChanged, nudLED_Backlight.ValueChanged, nudLED_Illumination.ValueChanged
        Try
            If MisaNor.bolNoUpdate Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try


        cmdWriteData.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows only the label whose visibility changed, so that at most one instruction step is
    ''' visible.
    ''' </summary>
    Private Sub lbl_Instructions_X_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Instructions_1.VisibleChanged, lbl_Instructions_2.VisibleChanged, lbl_Instructions_3.VisibleChanged, lbl_Instructions_4.VisibleChanged, lbl_Instructions_5.VisibleChanged, lbl_Instructions_6.VisibleChanged, lbl_Instructions_7.VisibleChanged
        Dim icount As Integer
        Dim oLabel As Label
        Try
            Dim oStartup As Object = MisaNor.bolStartup
            If MisaNor.bolNoUpdate Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        oLabel = sender
        ' The digit follows the 17-character prefix, e.g. "lbl_Instructions_3" gives 3.
        icount = CInt(oLabel.Name.Substring(17, 1))
        ' Setting the other labels' Visible raises this same handler again; the flag makes those
        ' nested calls exit at once.
        MisaNor.bolNoUpdate = True
        'Hide all instructions other than the active one
        If icount = 1 Then lbl_Instructions_1.Visible = True Else lbl_Instructions_1.Visible = False
        If icount = 2 Then lbl_Instructions_2.Visible = True Else lbl_Instructions_2.Visible = False
        If icount = 3 Then lbl_Instructions_3.Visible = True Else lbl_Instructions_3.Visible = False
        If icount = 4 Then lbl_Instructions_4.Visible = True Else lbl_Instructions_4.Visible = False
        If icount = 5 Then lbl_Instructions_5.Visible = True Else lbl_Instructions_5.Visible = False
        If icount = 6 Then lbl_Instructions_6.Visible = True Else lbl_Instructions_6.Visible = False
        If icount = 7 Then lbl_Instructions_7.Visible = True Else lbl_Instructions_7.Visible = False

        MisaNor.bolNoUpdate = False
    End Sub

    ''' <summary>
    ''' Each time the form is shown or hidden, polling stops and the page returns to its first
    ''' instruction with the settings locked.
    ''' </summary>
    Private Sub ControlPlate_04_01_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        lbl_Instructions_1.Visible = True
        tmrOutputTimer.Enabled = False
        bolTalkingToPlate = False
        cmdStart.Text = "Start"
        gb_PlateSettings.Enabled = False
        cmd_SearchPlate.Enabled = False

    End Sub

    ''' <summary>
    ''' Typing into the box enables the write button even before the typed value is committed and
    ''' raises ValueChanged.
    ''' </summary>
    Private Sub nudPlateNumber_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudPlateNumber.KeyPress
        cmdWriteData.Enabled = True
    End Sub


End Class
