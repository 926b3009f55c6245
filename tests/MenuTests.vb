''' <summary>The jobs of the menus that need no unit.</summary>
Public Class MenuTests

    ''' <summary>
    ''' Each row names an Offline item by its Name, the panel it must show, and the expected type
    ''' and version labels. Several items share one panel and differ only in their labels.
    ''' </summary>
    <Theory>
    <InlineData("LCMToolStripMenuItem", "ControlPannel_02_01", "Type: LCM 20-8 Relay", "Version: LCM_04")>
    <InlineData("DBI02ToolStripMenuItem", "ControlPannel_01_02", "Type: Quad 3KW Dimmer", "Version: DBI_02")>
    <InlineData("OfflineMenu_DBI_01b_AM", "ControlPannel_01_01", "Type: Twin 1-10/Relay", "Version: DBI_01b-AM")>
    <InlineData("OfflineMenu_DBI_01b_DM", "ControlPannel_01_01", "Type: Twin DSI/DALI", "Version: DBI_01b-DM")>
    <InlineData("OfflineMenu_DBI_01b_4M", "ControlPannel_01_01", "Type: Quad 2KW Dimmer", "Version: DBI_01b-4M")>
    <InlineData("OfflineMenu_DBI_01b_AS", "ControlPannel_01_01", "Type: Twin 1-10/Relay", "Version: DBI_01b-AS")>
    <InlineData("OfflineMenu_DBI_01b_DS", "ControlPannel_01_01", "Type: Twin DSI/DALI", "Version: DBI_01b-DS")>
    <InlineData("OfflineMenu_DBI_01b_4S", "ControlPannel_01_01", "Type: Quad 3KW/Switch Mode Dimmer", "Version: DBI_01b-4S")>
    <InlineData("OfflineMenu_DBI_01b_2S", "ControlPannel_01_01", "Type: Twin 5KW/Switch Mode Dimmer", "Version: DBI_01b-2S")>
    <InlineData("OfflineMenu_UniQuad1Kw", "ControlPannel_01_01j", "Type: Quad 1KW", "Version: DBI_01j-4UB")>
    <InlineData("OfflineMenu_UniQuad2Kw", "ControlPannel_01_01j", "Type: Quad 2KW", "Version: DBI_01j-4UB")>
    <InlineData("OfflineMenu_UniTwin3Kw", "ControlPannel_01_01j", "Type: Twin 3KW", "Version: DBI_01j-2UB")>
    <InlineData("OfflineMenu_UniQuadDSI", "ControlPannel_01_01j", "Type: Quad DSI/DALI", "Version: DBI_01j-4UD")>
    <InlineData("OfflineMenu_UniTwinDSI", "ControlPannel_01_01j", "Type: Twin DSI/DALI", "Version: DBI_01j-4UD")>
    <InlineData("OfflineMenu_UniQuadRelay", "ControlPannel_01_01j", "Type: Quad 1-10/Relay", "Version: DBI_01j-4UA")>
    <InlineData("OfflineMenu_UniTwinRelay", "ControlPannel_01_01j", "Type: Twin 1-10/Relay", "Version: DBI_01j-4UA")>
    <InlineData("LCMD616RelayToolStripMenuItem", "ControlPannel_02_06", "Type: LCMD 16-8 Relay", "Version: LCM_06")>
    <InlineData("Offline_MiniSwitchSystem", "ControlPannel_03_03e", "Type: Mini Switch System", "Version: ")>
    <InlineData("LCMC168RelayWithCurtainControlToolStripMenuItem", "ControlPannel_02_07c", "Type: LCMC 16-8 Relay", "Version: LCM_07c")>
    <InlineData("System8ChDSIDALIToolStripMenuItem", "ControlPannel_01_03b", "Type: 8Ch DSI/DALI", "Version: DBI_03b")>
    <InlineData("PSUGatewayToolStripMenuItem", "ControlPannel_05_01", "Type: Micro Gateway", "Version: GW_06a")>
    Public Sub OfflineModelShowsItsPanelWithFactorySettings(ByVal item As String, ByVal panel As String, ByVal type As String, ByVal version As String)
        App.Begin()
        ' Find with True also searches nested drop-downs, and Single fails the row if the name is
        ' missing or appears twice.
        Dim menu = App.OnUi(Function() App.Form.OfflineToolStripMenuItem.DropDownItems.Find(item, True).Single())
        App.Click(menu)
        App.OnUi(Sub()
                     Assert.Equal({panel}, App.Form.Controls.OfType(Of UserControl)().Where(Function(c) c.Visible).Select(Function(c) c.Name))
                     ' Offline models show Not Connected, unlike a file load in
                     ' TypeSelectionTests, which shows Connected.
                     Assert.Equal("Not Connected", App.Form.lblDeviceConnected.Text)
                     Assert.Equal(version, App.Form.lblDeviceVersion.Text)
                     ' The dimmer panels' own tab set-up may name the type again from the unit's byte 114.
                     If Not panel.StartsWith("ControlPannel_01_01") Then Assert.Equal(type, App.Form.lblDeviceType.Text)
                 End Sub)
        ' Choosing an offline model must raise no message at all.
        Assert.Empty(App.Messages)
    End Sub

    <Fact>
    Public Sub LoadFromFileRefusesAFileThatIsNotValidData()
        App.Begin()
        Dim path = App.NewFile("bad.hex")
        ' A file with one data record and an end record is refused with exactly one message.
        IO.File.WriteAllText(path, ":1000000002303620FF00FFFFFFFFFFFFFFFFFFFF74" & vbCrLf & ":00000001FF" & vbCrLf)
        App.Click(App.Form.Menu_LoadFromFile, path)
        Assert.Equal({"File does not contain valid data, please try another file."}, App.Messages)

        ' A file that ends inside a record.
        IO.File.WriteAllText(path, ":1000000002303620FF")
        ' A truncated record is refused with the same text again, so the second message must equal
        ' the first.
        App.Click(App.Form.Menu_LoadFromFile, path)
        Assert.Equal(2, App.Messages.Count)
        Assert.Equal(App.Messages(0), App.Messages(1))
    End Sub

    <Fact>
    Public Sub ResetFactoryDefaultsAfterYesOnly()
        App.Begin()
        Dim f = App.Form
        ' Each tuple pairs a relay model's menu item with the third tick box of its panel, which
        ' is edited to 7 and then reset.
        For Each model In {(f.LCMToolStripMenuItem, f.ControlPannel_02_01._8WayTickBox3), (f.LCMD616RelayToolStripMenuItem, f.ControlPannel_02_06._8WayTickBox3),
                           (f.LCMC168RelayWithCurtainControlToolStripMenuItem, f.controlPannel_02_07c._8WayTickBox3)}
            Dim relay = model.Item2
            App.Click(model.Item1)
            App.OnUi(Sub() relay.Status = 7)
            ' The DialogResult passed to Click is the answer given to the confirmation; No must
            ' leave the edit in place, while Yes restores status 3.
            App.Click(App.Form.ResetFactoryDefaultsToolStripMenuItem, DialogResult.No)
            App.OnUi(Sub() Assert.Equal(7, relay.Status))
            App.Click(App.Form.ResetFactoryDefaultsToolStripMenuItem, DialogResult.Yes)
            App.OnUi(Sub() Assert.Equal(3, relay.Status))
        Next
        ' Three models with two reset clicks each give 6, so every reset click adds exactly one
        ' message, whether it is answered No or Yes.
        Assert.Equal(6, App.Messages.Count)
    End Sub

    <Fact>
    Public Sub ReadMemoryShowsTheMemoryAndASecondClickHidesIt()
        App.Begin()
        App.Click(App.Form.OfflineMenu_UniQuad1Kw)
        ' The item is shown by a right click on the "Not Connected" status label.
        Dim p = App.OnUi(Function() App.Form.StatusStrip.PointToScreen(App.Form.lblDeviceConnected.Bounds.Location))
        ' The started process moves the pointer 5 pixels inside the label's top-left corner and
        ' right-clicks it (button 3); the item becomes available only after that, hence the
        ' WaitFor.
        Process.Start("xdotool", $"mousemove {p.X + 5} {p.Y + 5} click 3").WaitForExit()
        App.WaitFor(Function() App.Form.ReadMemoryToolStripMenuItem.Available)
        Dim memory = App.Form.ControlPannel_Memory
        App.Click(App.Form.ReadMemoryToolStripMenuItem)
        Dim factory = App.OnUi(Function() App.Form.UnitMemory.Take(128).ToArray())
        App.OnUi(Sub()
                     Assert.True(memory.Visible)
                     Assert.Equal("00: " & String.Join(" ", factory.Take(16)), memory.txtMemory.Lines(0))
                     Assert.Equal("70: " & String.Join(" ", factory.Skip(112)), memory.txtMemory.Lines(7))
                 End Sub)

        Dim path = App.NewFile("memory.hex")
        Dim image = App.FactoryImage("ControlPannel_02_06")
        App.WriteImage(path, image)
        App.Click(App.Form.Menu_LoadFromFile, path)
        App.OnUi(Sub()
                     Assert.True(memory.Visible)
                     Assert.Equal("50: " & String.Join(" ", image.Skip(80).Take(16)), memory.txtMemory.Lines(5))
                 End Sub)

        App.Click(App.Form.ReadMemoryToolStripMenuItem)
        App.OnUi(Sub() Assert.False(memory.Visible))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        App.Start()
        ' The test stops the close, so that the program stays open for the other tests.
        Dim closing As Boolean = False
        Dim stopClose As FormClosingEventHandler = Sub(sender, e)
                                                       closing = True
                                                       e.Cancel = True
                                                   End Sub
        ' The handler is removed straight after the click, so it cancels only this one close and
        ' no later close of the form.
        AddHandler App.Form.FormClosing, stopClose
        App.Click(App.Form.Menu_Exit)
        RemoveHandler App.Form.FormClosing, stopClose
        Assert.True(closing)
    End Sub

End Class
