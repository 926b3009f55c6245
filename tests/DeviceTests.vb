''' <summary>
''' The jobs that talk to the unit, from the program's buttons and menus, against the stand-in
''' device on a pseudo-terminal.
''' </summary>
Public Class DeviceTests
    Implements IDisposable

    ''' <summary>
    ''' The exact text expected from FindInterface for a normal interface; several tests compare
    ''' whole message lists against it, so any change to that wording in the program fails all of
    ''' them.
    ''' </summary>
    Private Const Found As String = "QS USB Interface has been found and activated"

    ''' <summary>
    ''' xUnit calls Dispose after each test in this class, so a device started by a test is stopped
    ''' before the next test runs, even when an assertion has failed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        App.StopDevice()
    End Sub

    ''' <summary>Starts the device with the factory image of a panel, under the given identity.</summary>
    Private Shared Sub DeviceWith(ByVal panel As String, ByVal id As String)
        ' The factory image of the panel, carrying the given id, is written to its own file, and
        ' the device is started from that file, so each test begins from known factory settings
        ' rather than from what an earlier test left behind.
        Dim path = App.NewFile("unit.hex")
        App.WriteImage(path, App.FactoryImage(panel, id))
        App.StartDevice(path)
    End Sub

    Private Shared Function DeviceImage() As String()
        ' The tests read this file after a write to see which bytes reached the unit, for example
        ' entry 19 after a tick-box edit.
        Return App.ReadImage(IO.Path.Combine(App.WorkDir, "device.hex"))
    End Function

    <Fact>
    Public Sub FindInterfaceWithOneDeviceNoneOrASystemProcessor()
        ' Three cases run in turn on one program: no device, a device started from a system
        ' processor image with the "*" argument, and a normal interface. Messages is cleared
        ' between the cases, so each assertion sees only the output of its own case.
        App.Begin()
        ' The device is stopped first so that nothing answers the first search.
        App.StopDevice()
        App.FindInterface()
        Assert.Equal({"Could not find a QS USB Interface, please ensure one is connected to this PC and try again."}, App.Messages)

        App.Messages.Clear()
        ' The stub path climbs four folders from the test directory, so changing the depth of the
        ' build output or moving the stubs folder breaks this case.
        App.StartDevice(IO.Path.Combine(App.TestDir, "..", "..", "..", "..", "stubs", "LCMD_16-8.hex"), "*")
        App.FindInterface()
        Assert.Single(App.Messages)
        ' Only the start of the warning is compared, so the rest of its wording can change without
        ' failing the test.
        Assert.StartsWith("Warning, your QS USB Interface may be connected to a QS System Processor", App.Messages(0))

        App.Messages.Clear()
        DeviceWith("ControlPannel_02_06", "02303620")
        App.FindInterface()
        Assert.Equal({Found}, App.Messages)
        ' Controls are read through OnUi here and elsewhere because a WinForms control belongs to
        ' the thread that created it; once an interface is found, the find button is also expected
        ' to be hidden.
        App.OnUi(Sub()
                     Assert.True(App.Form.cmdConnect.Enabled)
                     Assert.True(App.Form.cmdWrite.Enabled)
                     Assert.True(App.Form.cmdConnectToPlate.Enabled)
                     Assert.False(App.Form.cmdFindInterface.Visible)
                 End Sub)
    End Sub

    ''' <summary>
    ''' Each row pairs a panel with the id written into its factory image. After Connect, that panel
    ''' and no other must be visible, and the first four UnitMemory entries must join back into the
    ''' id, e.g. "02" &amp; "30" &amp; "36" &amp; "20" gives 02303620.
    ''' </summary>
    <Theory>
    <InlineData("ControlPannel_01_01", "01303162")>
    <InlineData("ControlPannel_01_01g", "01303167")>
    <InlineData("ControlPannel_01_01j", "0130316A")>
    <InlineData("ControlPannel_01_01m", "0130316D")>
    <InlineData("ControlPannel_01_02", "01303220")>
    <InlineData("ControlPannel_01_03", "01303320")>
    <InlineData("ControlPannel_01_03b", "01303362")>
    <InlineData("ControlPannel_02_01", "02303420")>
    <InlineData("ControlPannel_02_06", "02303620")>
    <InlineData("ControlPannel_02_07", "02303720")>
    <InlineData("ControlPannel_02_07a", "02303761")>
    <InlineData("ControlPannel_02_07c", "02303763")>
    <InlineData("ControlPannel_03_01", "03303120")>
    <InlineData("ControlPannel_03_03e", "03303365")>
    <InlineData("ControlPannel_05_01", "05303120")>
    Public Sub ConnectToModuleShowsTheUnitsPanel(ByVal panel As String, ByVal id As String)
        App.Begin()
        DeviceWith(panel, id)
        App.FindInterface()
        App.Click(App.Form.cmdConnect)
        Assert.Equal({Found, "Data successfully read from unit."}, App.Messages)
        App.OnUi(Sub()
                     ' Exactly one visible UserControl, named after the panel, is allowed; a
                     ' second visible panel fails the row as well.
                     Assert.Equal({panel}, App.Form.Controls.OfType(Of UserControl)().Where(Function(c) c.Visible).Select(Function(c) c.Name))
                     Assert.Equal("Connected", App.Form.lblDeviceConnected.Text)
                     Assert.Equal(id, String.Concat(App.Form.UnitMemory.Take(4)))
                     Assert.True(App.Form.cmdWrite.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ConnectToAModuleOfNoKnownTypeShowsNothing()
        App.Begin()
        ' The 02_06 factory image is reused with an id that matches none of the theory rows above,
        ' so Connect must add no read-success message, show no panel and leave Write disabled.
        DeviceWith("ControlPannel_02_06", "09090909")
        App.FindInterface()
        App.Click(App.Form.cmdConnect)
        Assert.Equal({Found}, App.Messages)
        App.OnUi(Sub()
                     Assert.DoesNotContain(App.Form.Controls.OfType(Of UserControl)(), Function(c) c.Visible)
                     Assert.False(App.Form.cmdWrite.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub WriteSendsThePanelsSettingsAndRefusesAUnitOfAnotherType()
        App.Begin()
        DeviceWith("ControlPannel_02_06", "02303620")
        App.FindInterface()
        App.Click(App.Form.cmdConnect)
        ' Status 6 on the second tick box is expected to reach the device as "06" at image entry
        ' 19.
        App.OnUi(Sub() App.Form.ControlPannel_02_06._8WayTickBox2.Status = 6)
        App.Click(App.Form.cmdWrite)
        Assert.Equal("Data successfully written to unit", App.Messages.Last())
        Assert.Equal("06", DeviceImage()(19))

        ' The device image is removed before the refused write, so if the file is absent
        ' afterwards, nothing was sent.
        IO.File.Delete(IO.Path.Combine(App.WorkDir, "device.hex"))
        ' Choosing the LCM offline model shows a panel of a different type from the connected
        ' unit, and Write must refuse to send it.
        App.Click(App.Form.LCMToolStripMenuItem)
        App.Click(App.Form.cmdWrite)
        Assert.Equal("Target unit type does not match data type that you are trying to send to it, operation aborted!", App.Messages.Last())
        Assert.False(IO.File.Exists(IO.Path.Combine(App.WorkDir, "device.hex")))
    End Sub

    <Fact>
    Public Sub SetupNextModuleGivesTheNextRelayModuleTheNextAddress()
        App.Begin()
        DeviceWith("ControlPannel_02_06", "02303620")
        App.FindInterface()
        App.Click(App.Form.cmdConnect)
        App.Click(App.Form.cmdWrite)
        Dim p = App.Form.ControlPannel_02_06
        ' last is the address of the eighth relay; Next Unit must give the first relay last + 1.
        Dim last = App.OnUi(Function() p.Relay8DimAddress.Value)
        App.Click(App.Form.cmdNextUnit)
        App.OnUi(Sub()
                     Assert.True(p.Visible)
                     Assert.Equal(last + 1, p.Relay1DimAddress.Value)
                     ' DisplayMemory(81) holds the same address as two upper-case hex digits; e.g.
                     ' last = 15 gives 16, stored as "10".
                     Assert.Equal(CInt(last + 1).ToString("X2"), App.Form.DisplayMemory(81))
                 End Sub)

        ' The connected unit decides, also after an image of another type was saved.
        App.Click(App.Form.DBI02ToolStripMenuItem)
        App.Save("dimmer.hex")
        ' Connecting again reads the unit, so Next Unit works on the relay panel p and not on the
        ' dimmer panel that was just saved.
        App.Click(App.Form.cmdConnect)
        last = App.OnUi(Function() p.Relay8DimAddress.Value)
        App.Click(App.Form.cmdNextUnit)
        App.OnUi(Sub() Assert.Equal(last + 1, p.Relay1DimAddress.Value))
        Assert.DoesNotContain(App.Messages, Function(m) m.StartsWith("Connected unit is not combatable"))
    End Sub

    <Fact>
    Public Sub SetupNextModuleGivesTheNextDimmerTheNextAddress()
        App.Begin()
        Dim image = App.FactoryImage("ControlPannel_01_01")
        ' Entry 113 is overwritten before the file is written, so the device starts from an image
        ' that differs from this factory image only in that entry.
        image(113) = "09"
        Dim path = App.NewFile("dimmer.hex")
        App.WriteImage(path, image)
        App.StartDevice(path)
        App.FindInterface()
        App.Click(App.Form.cmdConnect)
        App.Click(App.Form.cmdWrite)
        Dim p = App.Form.ControlPannel_01_01
        ' The next dimmer's two outputs follow on from this unit's second output; e.g. last = 4
        ' gives 5 and 6.
        Dim last = App.OnUi(Function() p.Output2QS200Address.Value)
        App.Click(App.Form.cmdNextUnit)
        App.OnUi(Sub()
                     Assert.True(p.Visible)
                     Assert.Equal(last + 1, p.Output1QS200Address.Value)
                     Assert.Equal(last + 2, p.Output2QS200Address.Value)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ConnectToPlateReadsAndWritesThePlatesSettings()
        App.Begin()
        DeviceWith("ControlPlate_04_01", "04303120")
        App.FindInterface()
        App.Click(App.Form.cmdConnectToPlate)
        Dim plate = App.Form.ControlPlate_04_01
        App.Click(plate.cmdStart)
        ' The plate read finishes after the click returns, so the test waits for the download
        ' message instead of asserting straight after Click.
        App.WaitFor(Function() App.Messages.Contains("Settings download successfull."))
        App.OnUi(Sub()
                     Assert.Equal(8, plate.nudLED_Illumination.Value)
                     Assert.Equal(4, plate.nudLED_Backlight.Value)
                     Assert.Equal("Device Type: Switching System Plate", App.Form.lblDeviceType.Text)
                     Assert.True(plate.lbl_Instructions_3.Visible)
                     Assert.StartsWith("Step 3", plate.lbl_Instructions_3.Text)
                     ' Two settings are changed before the upload; the backlight value 9 is the
                     ' one expected back as "09" at entry 18.
                     plate.nudPlateNumber.Value = 37
                     plate.nudLED_Backlight.Value = 9
                 End Sub)
        App.Click(plate.cmdWriteData)
        App.WaitFor(Function() App.Messages.Contains("Settings upload successful"))
        App.OnUi(Sub() plate.cmdStart.PerformClick())
        Dim image = DeviceImage()
        ' Entries 18 to 22 of the device image must hold exactly these five values; entry 18 is
        ' the backlight, as in the ControlPlate_04_01 row of PanelTests.
        Assert.Equal({"09", "FF", "01", "03", "07"}, image.Skip(18).Take(5))
    End Sub

    <Fact>
    Public Sub ReadQS200OutputBusShowsTheBusTrafficUnlessTheInterfaceIsTooOld()
        App.Begin()
        DeviceWith("ControlPannel_02_06", "02303620")
        App.FindInterface()
        App.Click(App.Form.ReadQS200OutputBusToolStripMenuItem)
        Assert.Equal("Please ensure your QS USB Interface is connected to the System QS200 ouput bus", App.Messages.Last())
        Dim bus = App.Form.ControlPannel_QS200Output1
        ' The three characters 'A', 1 and &H7F are sent on the line, and the bus view must show
        ' them as the hex pairs 41 01 7F.
        App.DeviceSends("A" & ChrW(1) & ChrW(&H7F))
        App.WaitFor(Function() bus.txtBus.Text.Contains("41 01 7F"))
        App.OnUi(Sub() Assert.True(bus.Visible))

        ' The device is restarted from the same unit.hex with the "+USB_01+" argument; with this
        ' interface the item must give the not-available message and become disabled.
        App.StartDevice(IO.Path.Combine(App.WorkDir, "unit.hex"), "+USB_01+")
        App.Click(App.Form.ReadQS200OutputBusToolStripMenuItem)
        Assert.Equal("This function is not available with Your version of QS USB Interface.", App.Messages.Last())
        App.OnUi(Sub() Assert.False(App.Form.ReadQS200OutputBusToolStripMenuItem.Enabled))
    End Sub

End Class
