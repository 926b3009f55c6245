' Stand-in for the hardware: plays the QS USB Interface and one target unit on a pseudo-terminal
' whose program end is linked as ./COM<n> in the current folder. It keeps a real 128-byte memory
' image, loaded from a file in the format that File > Save to file writes, which reads return and
' writes change. Bytes given on standard input go out on the line (QS200 output bus traffic).
'
'   mono Device.exe IMAGE [--port N] [--id TEXT] [--save FILE]
'
' --port: the N of COM<n> (default 5); --id: the answer to ESC "?" (default +USB_02+, or +USB_01+,
' or *); --save: the image is written to FILE after every record stored.
Module Device

    <DllImport("libc", SetLastError:=True)> Private Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function open(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function read(ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function write(ByVal fd As Integer, ByVal buf As Byte(), ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Private Function poll(ByVal fds As Short(), ByVal nfds As UInteger, ByVal timeout As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function tcgetattr(ByVal fd As Integer, ByVal termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Private Sub cfmakeraw(ByVal termios As Byte())
    End Sub
    <DllImport("libc")> Private Function tcsetattr(ByVal fd As Integer, ByVal actions As Integer, ByVal termios As Byte()) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function symlink(ByVal target As String, ByVal linkpath As String) As Integer
    End Function

    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100
    Private Const ESC As Byte = 27

    Private Master As Integer
    Private Image(127) As Byte
    Private Identity As String = "+USB_02+"
    Private SavePath As String = Nothing
    Private ReadOnly WriteLock As New Object

    Function Main(ByVal args As String()) As Integer
        Dim port As Integer = 5
        Dim imagePath As String = Nothing
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : i += 1 : port = CInt(args(i))
                Case "--id" : i += 1 : Identity = args(i)
                Case "--save" : i += 1 : SavePath = args(i)
                Case Else : imagePath = args(i)
            End Select
            i += 1
        End While
        If imagePath Is Nothing Then
            Console.Error.WriteLine("usage: Device.exe IMAGE [--port N] [--id TEXT] [--save FILE]")
            Return 2
        End If
        For k = 0 To 127
            Image(k) = &HFF
        Next
        LoadImage(IO.File.ReadAllText(imagePath))

        Master = posix_openpt(O_RDWR Or O_NOCTTY)
        If Master < 0 OrElse grantpt(Master) <> 0 OrElse unlockpt(Master) <> 0 Then
            Console.Error.WriteLine("no pseudo-terminal")
            Return 1
        End If
        Dim slavePath As String = Marshal.PtrToStringAnsi(ptsname(Master))
        ' The device holds the line's program end open too, so the line stays up and raw while the
        ' program opens and closes the port.
        Dim slave As Integer = open(slavePath, O_RDWR Or O_NOCTTY)
        Dim tio(255) As Byte
        tcgetattr(slave, tio)
        cfmakeraw(tio)
        tcsetattr(slave, 0, tio)
        Dim link As String = "COM" & port
        IO.File.Delete(link)
        symlink(slavePath, link)
        Console.WriteLine("device on " & slavePath & " as ./" & link & ", identity " & Identity)

        Dim bus As New Threading.Thread(AddressOf PassStandardInput)
        bus.IsBackground = True
        bus.Start()
        Serve()
        Return 0
    End Function

    ''' <summary>
    ''' Reads the records of an Intel HEX text into the image; the end record stops it.
    ''' </summary>
    Private Sub LoadImage(ByVal text As String)
        For Each raw In text.Split(New Char() {ChrW(13), ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
            Dim line As String = raw.Trim()
            If line.StartsWith(":") AndAlso line.Substring(7, 2) = "00" Then StoreRecord(line)
        Next
    End Sub

    Private Sub Send(ByVal reply As String)
        Dim bytes = Text.Encoding.ASCII.GetBytes(reply)
        Send(bytes, bytes.Length)
    End Sub

    ''' <summary>
    ''' Puts the first count bytes on the line; the answers and the bus thread take turns.
    ''' </summary>
    Private Sub Send(ByVal bytes As Byte(), ByVal count As Integer)
        SyncLock WriteLock
            write(Master, bytes, New IntPtr(count))
        End SyncLock
    End Sub

    Private Sub PassStandardInput()
        Dim input = Console.OpenStandardInput()
        Dim buf(255) As Byte
        Do
            Dim n = input.Read(buf, 0, buf.Length)
            If n <= 0 Then Exit Sub
            Send(buf, n)
        Loop
    End Sub

    ''' <summary>
    ''' True when more bytes arrive within the given time.
    ''' </summary>
    Private Function MoreWithin(ByVal ms As Integer) As Boolean
        Dim fds As Short() = {CShort(Master And &HFFFF), CShort(Master >> 16), 1, 0}
        Return poll(fds, 1, ms) > 0
    End Function

    Private Sub Serve()
        Dim buf(4095) As Byte
        Dim pending As New List(Of Byte)
        Dim record As Text.StringBuilder = Nothing
        Do
            Dim n = read(Master, buf, New IntPtr(buf.Length)).ToInt32()
            If n <= 0 Then
                Threading.Thread.Sleep(50)
                Continue Do
            End If
            For k = 0 To n - 1
                pending.Add(buf(k))
            Next
            ' An ESC at the end of what has arrived may be the start of ESC "?".
            If pending(pending.Count - 1) = ESC AndAlso MoreWithin(50) Then Continue Do
            Dim j As Integer = 0
            While j < pending.Count
                Dim c As Char = ChrW(pending(j))
                If record IsNot Nothing Then
                    If c = vbCr Or c = vbLf Then
                        Answer(record.ToString())
                        record = Nothing
                    Else
                        record.Append(c)
                    End If
                ElseIf c = ":"c Then
                    record = New Text.StringBuilder(":")
                ElseIf pending(j) = ESC Then
                    If j + 1 < pending.Count AndAlso pending(j + 1) = AscW("?"c) Then
                        Send(Identity)
                        j += 1
                    Else
                        Send("+")
                    End If
                ElseIf c = ">"c Then
                    Send(Dump())
                End If
                ' "]", "<" and anything else get no answer.
                j += 1
            End While
            pending.Clear()
        Loop
    End Sub

    Private Sub Answer(ByVal line As String)
        If line = ":" Then
            Send(Dump())
        ElseIf StoreRecord(line) Then
            Send("*")
            If SavePath IsNot Nothing Then IO.File.WriteAllText(SavePath, Dump().Replace(vbCr, vbCrLf))
        Else
            Send("!")
        End If
    End Sub

    ''' <summary>
    ''' Checks a data record (length, checksum, address within the 128 bytes) and stores it.
    ''' </summary>
    Private Function StoreRecord(ByVal line As String) As Boolean
        Try
            Dim bytes As New List(Of Integer)
            For k = 1 To line.Length - 1 Step 2
                bytes.Add(Convert.ToInt32(line.Substring(k, 2), 16))
            Next
            Dim length = bytes(0)
            Dim address = (bytes(1) << 8) Or bytes(2)
            Dim sum As Integer = 0
            For Each b In bytes
                sum += b
            Next
            If line.Length <> 11 + (length * 2) OrElse bytes(3) <> 0 OrElse (sum And &HFF) <> 0 _
                OrElse address + length > 128 Then Return False
            For k = 0 To length - 1
                Image(address + k) = CByte(bytes(4 + k))
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The image as eight 16-byte records and the end record, upper-case hex, each ended by CR.
    ''' </summary>
    Private Function Dump() As String
        Dim sb As New Text.StringBuilder
        For r = 0 To 7
            Dim sum As Integer = 16 + (r * 16)
            sb.Append(":1000" & (r * 16).ToString("X2") & "00")
            For k = 0 To 15
                sb.Append(Image((r * 16) + k).ToString("X2"))
                sum += Image((r * 16) + k)
            Next
            sb.Append(((256 - (sum Mod 256)) Mod 256).ToString("X2") & vbCr)
        Next
        sb.Append(":00000001FF" & vbCr)
        Return sb.ToString()
    End Function

End Module
