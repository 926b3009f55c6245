Imports System.IO.Ports
Imports System.Windows.Forms
Imports System.Threading

Module EE_Memory_Routines

    ''' <summary>
    ''' UnitMemory is replaced only when a record other than a data record is reached and the text
    ''' after it contains "FF". A bad length pair or a checksum mismatch returns False and leaves
    ''' UnitMemory unchanged.
    ''' </summary>
    Public Function DecodeIntelHexFromUnit(ByVal strData As String) As Boolean
        ' This function is used to decode and HEX file when data is read from the Q version and is stored in the
        ' MisaNor.UnitMemory array.

        Dim intDataLength As Integer
        Dim intDataOffset As Integer
        Dim intChecksum As Integer
        Dim strHexChar As String = Nothing
        Dim u As Integer
        Dim strRecordType As String
        Dim objTemp As Object
        Dim strMemoryBlock() As String = New String(300) {}
        ' Slots run from 0 to 300, so a record's address plus its data length must stay within
        ' that range.
        Dim strTempMemory() As String = New String(300) {}

        intDataLength = 0
        intChecksum = 0
        intDataOffset = 0
        strRecordType = Nothing

        strMemoryBlock = MisaNor.UnitMemory
        strHexChar = strData

' Each pass consumes one record and leaves the rest of the text in strData for the next pass.
parse:
        ' ---------------------------------------------------------------------------------
        ' starts here with buffer and get next 22 hex characters to work on. 
        ' ---------------------------------------------------------------------------------

        ' Strip any leading data off of buffer until get to a ":"
        strData = strData.Substring(strData.IndexOf(":") + 1)

        ' First hex pair after ":" is the data length

        Try
            ' Convert.ToByte reads the pair as decimal, so a pair with A to F, or too little text,
            ' returns False. The pair "10" passes and becomes 16 below.
            objTemp = Convert.ToByte(strData.Substring(0, 2))
        Catch ex As Exception
            Return False
        End Try
        intDataLength = Convert.ToInt32(CStr(objTemp), 16)   ' Convert the data length
        intChecksum = intDataLength  ' Start computing the checksum
        strData = strData.Substring(2)  ' Move ahead 2 characters

        ' A record cut short, or a pair that is not hex, ends the decode with False.
        Try
            intDataOffset = Convert.ToInt32(strData.Substring(0, 4), 16)  ' Convert the EE Address location
            intChecksum += Convert.ToInt32(strData.Substring(0, 2), 16)  ' Add to checksum
            intChecksum += Convert.ToInt32(strData.Substring(2, 2), 16)  ' Add to checksum
            strData = strData.Substring(4)  ' Move ahead 4 characters

            strRecordType = strData.Substring(0, 2)
            intChecksum += Convert.ToInt32(strData.Substring(0, 2), 16) ' Add to checksum
            strData = strData.Substring(2)  ' Move ahead 2 characters

            ' ---------------------------------------------------------------------------------
            ' end of first 11 characters.  Now convert data to array.  Variable a will be the
            ' array index for the EE data.
            ' ---------------------------------------------------------------------------------

            Select Case strRecordType
                Case "00"
                    ' Record type is data
                Case Else
                    ' No other record types are support because we only use one 16 byte block
                    ' o end characters of ":00000001FF" are typically found and these will be
                    ' skipped.
                    If strData.Contains("FF") Then  ' Make sure end characters are there.
                        ' Only this branch commits the decoded data, so a failure on any earlier
                        ' record keeps the previous memory.
                        MisaNor.UnitMemory = strTempMemory
                        Return True
                    Else
                        Return False
                    End If
            End Select

            For u = 0 To intDataLength - 1

                objTemp = strData.Substring(0, 2)
                ' Stores the raw two-character hex text, not a number.
                strTempMemory(intDataOffset + u) = CStr(objTemp)
                intChecksum += Convert.ToInt32(CStr(objTemp), 16)  ' Keep running tally of checksum
                strData = strData.Substring(2)  ' Move ahead 2 characters
            Next

            ' ---------------------------------------------------------------------------------
            ' end of conversion of data record to array.  Next step is to validate the checksum
            ' ---------------------------------------------------------------------------------

            objTemp = ((256 - (intChecksum Mod 256)) Mod 256) - Convert.ToInt32(strData.Substring(0, 2), 16)
            strData = strData.Substring(2)  ' Move ahead 2 characters
        Catch ex As ArgumentException
            Return False
        Catch ex As FormatException
            Return False
        End Try

        ' Zero means the stored checksum equals the two's complement of the low byte of the sum.
        ' For example, a sum of 0x3C0 has low byte 0xC0 and needs a checksum of 0x40.
        If objTemp = 0 Then    ' Valid checksum so continue
            GoTo parse
        Else
            Return False   ' Checksum not valid.  Quit transmitting.
        End If

    End Function

    ''' <summary>
    ''' Each entry of strSendData must be exactly two hex digits, because it is appended as is and
    ''' also parsed as base 16.
    ''' </summary>
    Public Function SendIntelHexFile(ByVal strSendData() As String, ByVal intMemorySize As Integer) As Boolean
        ' This function is used to send a HEX file when the user saves changes on the configuration form

        Dim a, strData As String
        Dim u As Integer
        Dim i, c, k, LastChar As Integer

        MisaNor.ProgressBar1.Visible = True  ' Turn progress bar on
        MisaNor.lblProgressLabel.Visible = True
        MisaNor.lblProgressLabel.Text = "Saving setup to unit."
        MisaNor.lblProgressLabel.Refresh()

        ' intMemorySize is expected to be a multiple of 16; for example, 256 gives records 0 to
        ' 15. The address high byte is fixed at 00, so i * 16 must stay at most 0xF0 to remain two
        ' digits.
        For i = 0 To (intMemorySize / 16) - 1   '  Transmit 1 block (16 bytes) at a time

            ' Calculate the percent complete and set the progress bar
            k = CInt(((i + 1) * (100 / (intMemorySize / 16))))
            If k > 100 Then k = 100
            MisaNor.ProgressBar1.Value = k

            c = 0   ' Checksum variable
            a = ":10"  ' 10 is the number of data bytes in each record
            ' Example for record 1 with all data "00": 16 + 16 = 32, and 256 - 32 = 224, giving
            ' the checksum E0.
            LastChar = 16   ' Start checksum with data size

            ' Calculate the checksum so add to end of record
            ' Start with the page and address ( 00 + two characters representing page )
            a = a & "00" & ((c) + (i * 16)).ToString("X2")

            ' Add to checksum 
            LastChar += (c + (i * 16))

            a = a + "00"   ' Four zeros the being the data record type (00)

            ' calculate checksum while converting each record pair into the string for transmission
            For u = 0 To 15
                k = (i * 16) + u
                a = a + (strSendData(k))

                ' Add to checksum
                LastChar = LastChar + Convert.ToInt32(strSendData(k), 16)
            Next

            ' Take checksum and eliminate carries to find lowest digit of result
            LastChar = ((256 - (LastChar Mod 256)) Mod 256)

            ' The following is adding the checksum to the record to be sent
            a = a + LastChar.ToString("X2")

            ' Last data in string is carriage return
            a = a + vbCr

            ' Stale bytes would otherwise be read below as this record's reply.
            MisaNor.ComPort.DiscardInBuffer()  ' Get rid of any stale data
            MisaNor.ComPort.Write(a)  ' Write the configuration data to the Serial port
            ' ReadExisting does not wait, so only what arrived within this delay is checked.
            Thread.Sleep(200)  ' Delay 200ms to give processor time to echo and detect other control characters

            ' Make sure we get the OK response from the Q version for a successful transmission
            strData = MisaNor.ComPort.ReadExisting

            ' An empty reply, meaning nothing arrived in time, falls to the failure branch.
            If strData = Chr(42) Then
                ' Asterisk.  Success!  EEProm write finished. 
            ElseIf strData.Contains("OK") Then
                ' OK.  Success!  EEProm write finished. 
            ElseIf strData.Contains("*") Then       ' this sometimes happens after reading the EEMemory and we can ignore since all we want to do is write
            Else
                ' Records sent before the failure are not rolled back.
                MisaNor.ProgressBar1.Visible = False ' Turn progress bar off
                MisaNor.lblProgressLabel.Visible = False
                Return False                                      ' Error with receiving port.
            End If

        Next i

        MisaNor.ProgressBar1.Visible = False ' Turn progress bar off
        MisaNor.lblProgressLabel.Visible = False

        Return True
    End Function

End Module
