Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as My.Application starts it, on its own UI thread, and drives it:
''' runs code on that thread, answers its message boxes and file dialogs, and runs the stand-in
''' device in the program's folder.
''' </summary>
Public Module App

    Public WorkDir As String
    ''' <summary>The folder of the tests, the program and the stand-in device.</summary>
    Public ReadOnly TestDir As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
    Public Form As Global.MisaNor.MisaNor
    ''' <summary>What the main window showed when it had loaded, before any test used it.</summary>
    Public PanelsShownAtLoad As Boolean(), VersionAtLoad As String, StartShownAtLoad As Boolean
    ''' <summary>The texts of the message boxes answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of Object)
    Private ReadOnly Answered As New HashSet(Of Form)
    Private Responder As Windows.Forms.Timer
    Private Device As Process

    Public Sub Start()
        If Form IsNot Nothing Then Return
        WorkDir = IO.Path.Combine(IO.Path.GetTempPath(), "misanor-tests-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
        ' Mono's file dialogs open on the desktop folder while no folder has been saved yet.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim ui As New Thread(Sub() GetType(Global.MisaNor.MisaNor).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Dim deadline = Date.Now.AddSeconds(60)
        Do While Form Is Nothing
            If Date.Now > deadline Then Throw New TimeoutException("the main form did not open")
            Thread.Sleep(200)
            Form = Application.OpenForms.OfType(Of Global.MisaNor.MisaNor)().FirstOrDefault()
        Loop
        ' MisaNor_Load ends by hiding every panel, the memory panel (added last) among them.
        Do Until Form.IsHandleCreated AndAlso Form.ControlPannel_Memory.Parent IsNot Nothing AndAlso Not Form.ControlPannel_Memory.Visible
            If Date.Now > deadline Then Throw New TimeoutException("the main form did not load")
            Thread.Sleep(100)
        Loop
        OnUi(Sub()
                 PanelsShownAtLoad = Form.Controls.OfType(Of UserControl)().Select(Function(p) p.Visible).ToArray()
                 VersionAtLoad = Form.lbSoftwareVersion.Text
                 StartShownAtLoad = Form.cmdStart.Visible
             End Sub)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() StopApp(ui)
        OnUi(Sub()
                 Responder = New Windows.Forms.Timer With {.Interval = 100}
                 AddHandler Responder.Tick, AddressOf Respond
                 Responder.Start()
             End Sub)
    End Sub

    ''' <summary>Closes the program as File > Exit does, once the tests are done.</summary>
    Private Sub StopApp(ByVal ui As Thread)
        StopDevice()
        OnUi(Sub() Form.Menu_Exit.PerformClick())
        ui.Join(10000)
        IO.Directory.Delete(WorkDir, True)
    End Sub

    ''' <summary>
    ''' Starts the program if needed, clears the answers and messages, and uncovers the work area.
    ''' </summary>
    Public Sub Begin()
        Start()
        Messages.Clear()
        Answers.Clear()
        OnUi(Sub()
                 If Form.cmdStart.Visible Then Form.cmdStart.PerformClick()
             End Sub)
    End Sub

    Public Sub OnUi(ByVal action As Action)
        Form.Invoke(action)
    End Sub

    Public Function OnUi(Of T)(ByVal f As Func(Of T)) As T
        Return CType(Form.Invoke(f), T)
    End Function

    ''' <summary>
    ''' Queues answers for the next modal windows: a DialogResult for a message box (one with no
    ''' answer queued gets OK), a path for a file dialog.
    ''' </summary>
    Public Sub Answer(ByVal ParamArray items As Object())
        SyncLock Answers
            For Each item In items
                Answers.Enqueue(item)
            Next
        End SyncLock
    End Sub

    ''' <summary>Clicks a button or menu item on the UI thread, answering what it opens.</summary>
    Public Sub Click(ByVal item As Object, ByVal ParamArray answersFor As Object())
        Answer(answersFor)
        OnUi(Sub() item.PerformClick())
    End Sub

    Private Sub Respond(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Answered.Contains(f) Then Continue For
            Dim t = f.GetType()
            Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
            If t.Name = "MessageBoxForm" Then
                Answered.Add(f)
                Messages.Add(CStr(t.GetField("msgbox_text", flags).GetValue(f)))
                Dim result As Object = DialogResult.OK
                SyncLock Answers
                    If Answers.Count > 0 Then result = Answers.Dequeue()
                End SyncLock
                f.DialogResult = CType(result, DialogResult)
            ElseIf t.Name = "DialogForm" AndAlso TypeOf Answers.FirstOrDefault() Is String Then
                ' A file dialog keeps its form from one showing to the next, so it is answered
                ' whenever a path waits in the queue.
                Dim dialog = t.GetField("owner", flags).GetValue(f)
                Dim path As String
                SyncLock Answers
                    path = CStr(Answers.Dequeue())
                End SyncLock
                CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = path
                GetType(FileDialog).GetMethod("OnClickOpenSaveButton", flags).Invoke(dialog, New Object() {Nothing, EventArgs.Empty})
            End If
        Next
    End Sub

    ''' <summary>Waits until the condition holds, letting the UI thread run meanwhile.</summary>
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do Until OnUi(condition)
            If Date.Now > deadline Then Throw New TimeoutException("condition not reached")
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>
    ''' Starts the stand-in device with the given image file, linked as ./COM5 in the program's
    ''' folder; what it stores is saved to device.hex there.
    ''' </summary>
    Public Sub StartDevice(ByVal image As String, Optional ByVal identity As String = Nothing)
        StopDevice()
        Dim psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(TestDir, "Device.exe") & """ """ & image & """ --port 5 --save device.hex" & If(identity Is Nothing, "", " --id " & identity))
        psi.WorkingDirectory = WorkDir
        psi.UseShellExecute = False
        psi.RedirectStandardInput = True
        psi.RedirectStandardOutput = True
        IO.File.Delete(IO.Path.Combine(WorkDir, "device.hex"))
        Device = Process.Start(psi)
        Device.StandardOutput.ReadLine()
    End Sub

    ''' <summary>Puts bytes on the line from the device, as QS200 output bus traffic.</summary>
    Public Sub DeviceSends(ByVal text As String)
        Device.StandardInput.Write(text)
        Device.StandardInput.Flush()
    End Sub

    Public Sub StopDevice()
        OnUi(Sub() Form.ComPort.Close())
        If Device Is Nothing Then Return
        If Not Device.HasExited Then Device.Kill()
        Device.WaitForExit()
        Device = Nothing
        IO.File.Delete(IO.Path.Combine(WorkDir, "COM5"))
    End Sub

    ''' <summary>
    ''' Finds the interface. The button hides once an interface is found; each test shows it again,
    ''' as a failed connection does, since its device is a new one.
    ''' </summary>
    Public Sub FindInterface()
        OnUi(Sub() Form.cmdFindInterface.Visible = True)
        Click(Form.cmdFindInterface)
    End Sub

    ''' <summary>File > Save to file into a new file of that name; returns the saved image.</summary>
    Public Function Save(ByVal name As String) As String()
        Dim path = NewFile(name)
        Click(Form.Menu_SaveToFile, path)
        Return ReadImage(path)
    End Function

    ''' <summary>The path of a new file in the program's folder.</summary>
    Public Function NewFile(ByVal name As String) As String
        Dim path = IO.Path.Combine(WorkDir, name)
        IO.File.Delete(path)
        Return path
    End Function

    ''' <summary>The 128 bytes of a file in the format of Save to file, as hex pairs.</summary>
    Public Function ReadImage(ByVal path As String) As String()
        Dim bytes As New List(Of String)
        For Each line In IO.File.ReadAllLines(path)
            If line.StartsWith(":10") Then
                For k = 0 To 15
                    bytes.Add(line.Substring(9 + (k * 2), 2))
                Next
            End If
        Next
        Return bytes.ToArray()
    End Function

    ''' <summary>
    ''' The factory image of a panel, as its own code builds it, with the identity bytes 0 to 3
    ''' replaced when an id is given.
    ''' </summary>
    Public Function FactoryImage(ByVal panel As String, Optional ByVal id As String = Nothing) As String()
        Dim image = App.OnUi(Function()
                            Dim f = App.Form
                            Select Case panel
                                Case "ControlPannel_01_01" : Return CType(f.ControlPannel_01_01.SetFactoryDefaults(False, True, False, False, False), String())
                                Case "ControlPannel_01_01g" : Return CType(f.ControlPannel_01_01g.SetFactoryDefaults(False, True, False, False, False, False, False), String())
                                Case "ControlPannel_01_01j" : Return CType(f.ControlPannel_01_01j.SetFactoryDefaults(False, True, False, True, False, True, False), String())
                                Case "ControlPannel_01_01m" : Return CType(f.ControlPannel_01_01m.SetFactoryDefaults(False, True, False, True, False, False, False), String())
                                Case "ControlPannel_01_02" : Return CType(f.ControlPannel_01_02.SetFactoryDefaults(False), String())
                                Case "ControlPannel_01_03" : Return CType(f.ControlPannel_01_03.SetFactoryDefaults(False, True, False, True, False), String())
                                Case "ControlPannel_01_03b" : Return CType(f.ControlPannel_01_03b.SetFactoryDefaults(False, True, False, False, True), String())
                                Case "ControlPannel_03_01" : Return CType(f.ControlPannel_03_01.SetFactoryDefaults(False), String())
                                Case "ControlPannel_03_03e" : Return CType(f.ControlPannel_03_03e.SetFactoryDefaults(False), String())
                                Case "ControlPlate_04_01" : Return CType(f.ControlPlate_04_01.SetFactoryDefaults(False), String())
                                Case "ControlPannel_05_01" : Return CType(f.ControlPannel_05_01.SetFactoryDefaults(False, True), String())
                            End Select
                            ' The relay panels load their defaults on screen; Getdata builds the image.
                            Dim p As Object = f.Controls(panel)
                            p.SetFactoryDefaults()
                            p.Getdata()
                            Return f.DisplayMemory
                        End Function).Take(128).ToArray()
        For i = 0 To If(id Is Nothing, -1, 3)
            image(i) = id.Substring(i * 2, 2)
        Next
        Return image
    End Function

    ''' <summary>Writes 128 bytes, as hex pairs, in the format of Save to file.</summary>
    Public Sub WriteImage(ByVal path As String, ByVal bytes As String())
        Dim lines As New List(Of String)
        For r = 0 To 7
            Dim sum As Integer = 16 + (r * 16)
            Dim line = ":1000" & (r * 16).ToString("X2") & "00"
            For k = 0 To 15
                line &= bytes((r * 16) + k)
                sum += Convert.ToInt32(bytes((r * 16) + k), 16)
            Next
            lines.Add(line & ((256 - (sum Mod 256)) Mod 256).ToString("X2"))
        Next
        lines.Add(":00000001FF")
        IO.File.WriteAllLines(path, lines)
    End Sub

End Module
