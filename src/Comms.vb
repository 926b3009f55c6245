''' <summary>
''' Opens the shared serial port on MisaNor, runs a handshake on it, and then reads the unit's
''' memory. GetMemoryFromUnit calls OpenComms first, sends a read request, waits about a second and
''' takes whatever text has arrived. A reply is accepted only if it starts with ":" and
''' DecodeIntelHexFromUnit accepts it. It then stores the raw text on MisaNor and, if asked, calls
''' GetDeviceType. Failures disable MisaNor buttons and show a message.
''' </summary>
Module Comms
    Public Function GetMemoryFromUnit(ByVal bolUpdateScreen As Boolean) As Boolean
        Dim bolDecoded As Boolean
        Dim bolSuccess As Boolean
        Dim bolCommsOpen As Boolean
        Dim strMemoryData As String
        Dim strAnswer As String = Nothing
        strMemoryData = Nothing
        bolSuccess = True

        ' Nothing is sent to the port unless opening and the handshake both succeed.
        bolCommsOpen = OpenComms()

        If bolCommsOpen = False Then
            MessageBox.Show("Failed to open comms, operation aborted.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End If

' Re-entered when decoding fails and the user answers Yes. Each pass discards buffered input so
' only the fresh reply is read.
TryAgain:
        MisaNor.ComPort.DiscardInBuffer()
        MisaNor.ComPort.Write(":" + vbCr)
        'read in
        MisaNor.ProgressBar1.Visible = True
        MisaNor.lblProgressLabel.Visible = True
        MisaNor.lblProgressLabel.Text = "Acquiring data from unit."
        MisaNor.lblProgressLabel.Refresh()
        ' This loop is the only wait before reading: 100 steps of 10 ms give about one second.
        ' ProgressBar1's Maximum must be at least 100, or setting Value throws.
        For intCount As Integer = 1 To 100
            MisaNor.ProgressBar1.Value = intCount
            System.Threading.Thread.Sleep(10)
        Next
        MisaNor.ProgressBar1.Visible = False
        MisaNor.lblProgressLabel.Visible = False
        ' ReadExisting returns only what is already buffered. A reply that takes longer than the
        ' wait arrives cut short and fails the ":" check or the decode.
        strMemoryData = MisaNor.ComPort.ReadExisting()
        ' In VB an empty string compares equal to Nothing, so an empty read also takes this
        ' branch.
        If (strMemoryData = Nothing) Or (strMemoryData.StartsWith(":") = False) Then
            Dim strMessage As String
            strMessage = "Error, no data received from your target unit." + vbCrLf
            strMessage = strMessage + vbCrLf
            strMessage = strMessage + "Please ensure your BRAVEBEX USB Interface is connected to the target unit correctly and that the mode switch is turned ON"
            strMessage = strMessage + vbLf + vbCr + vbLf + vbCr + "If the problem persists try putting the terminate switch on as well. "
            strMessage = strMessage + vbLf + vbCr + vbLf + vbCr + "and then try again."
            MessageBox.Show(strMessage, "Zendarex Systems Ltd.", MessageBoxButtons.OK)
            Call TypeSelection.NoDeviceConnected()
            Call TypeSelection.HideAllTypes(True)
            MisaNor.cmdWrite.Enabled = False
            Return False
        End If
        bolDecoded = DecodeIntelHexFromUnit(strMemoryData)
        If (bolDecoded = False) Then
            'ask user - try again?
            strAnswer = MessageBox.Show("Read from device failed, would you like to try again?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            If strAnswer = vbYes Then
                GoTo TryAgain
            End If
            Return False
        End If


        ' The raw text is stored only after a successful decode. Without a screen update
        ' bolSuccess stays True, so the result is True.
        MisaNor.strUnitMemory = strMemoryData
        If bolUpdateScreen = True Then
            bolSuccess = GetDeviceType(MisaNor.UnitMemory)
        End If
        If bolSuccess = True Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function OpenComms() As Boolean
        ' The port gets 500 tries 20 ms apart, about ten seconds, before the first prompt.
        ' Answering Yes allows 100 more tries, about two seconds.
        Dim intTries As Integer = 500
        Dim strAnswer As String
        'open com controls
        While intTries > 0
            Try
                If MisaNor.ComPort.IsOpen = False Then
                    MisaNor.ComPort.Open()
                End If
            Catch ex As Exception
                System.Threading.Thread.Sleep(20)
                intTries -= 1
                If intTries = 0 Then
                    strAnswer = MessageBox.Show("Com port could not be opened, try again?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    If strAnswer = vbYes Then
                        intTries = 100
                    Else
                        MisaNor.cmdFindInterface.Visible = True
                        MisaNor.cmdConnect.Enabled = False
                        MisaNor.cmdWrite.Enabled = False
                        MisaNor.ComPort.Close()
                        Return False
                    End If
                End If
            End Try
            ' A port that is already open leaves the loop on the first pass.
            If MisaNor.ComPort.IsOpen = True Then Exit While
        End While

        'Set up the port for data transfer
        Dim intTriesCount As Integer = 5

        Again:
        ' The handshake allows up to five rounds. Each writes one byte, waits 300 ms and requires
        ' the reply to be exactly "+", so extra characters fail too. For example, five empty
        ' replies take the count 5→0 and show "Connection failed".
        MisaNor.ComPort.DiscardInBuffer()

        MisaNor.ComPort.Write(Chr(&H1B))
        System.Threading.Thread.Sleep(300)
        strAnswer = MisaNor.ComPort.ReadExisting()
        If strAnswer <> "+" Then
            intTriesCount -= 1
            If intTriesCount < 1 Then
                MessageBox.Show("Connection failed", "Zendarex Systems Ltd.", MessageBoxButtons.OK)
                Return False
            Else
                GoTo Again
            End If
        Else
            ' "]" is sent without waiting for or reading any reply.
            MisaNor.ComPort.Write("]")
            Return True
        End If

    End Function
End Module
