''' <summary>
''' Checks how the id in a loaded image chooses the panel, labels and firmware version. Each theory
''' row writes a factory image with its id, loads it from file and expects exactly one named panel,
''' the Connected label and no messages. An image of 128 "00" entries must hide the panel that was
''' shown before and leave Not Connected. Saving with the panels hidden must be refused without
''' creating a file.
''' </summary>
Public Class TypeSelectionTests

    ''' <summary>
    ''' Nothing in a row skips that check: the version for the plate, and the type for the 01_01
    ''' kinds. Trailing spaces in the versions and types are part of the expected text.
    ''' </summary>
    <Theory>
    <InlineData("01303162", "ControlPannel_01_01", "DBI_01b", Nothing)>
    <InlineData("01303166", "ControlPannel_01_01", "DBI_01f", Nothing)>
    <InlineData("01303167", "ControlPannel_01_01g", "DBI_01g", Nothing)>
    <InlineData("0130316A", "ControlPannel_01_01j", "DBI_01j", Nothing)>
    <InlineData("0130316D", "ControlPannel_01_01m", "DBI_01m", Nothing)>
    <InlineData("01303220", "ControlPannel_01_02", "DBI_02 ", "Type: Quad 3KW Dimmer")>
    <InlineData("01303320", "ControlPannel_01_03", "DBI_03 ", "Type: DBI_03 ")>
    <InlineData("01303362", "ControlPannel_01_03b", "DBI_03b", "Type: 8Ch DSI/DALI")>
    <InlineData("02303420", "ControlPannel_02_01", "LCM_04 ", "Type: LCM 20-8 Relay")>
    <InlineData("02303620", "ControlPannel_02_06", "LCM_06 ", "Type: LCMD 16-8 Relay")>
    <InlineData("02303820", "ControlPannel_02_07", "LCM_08 ", "Type: LCM_08 ")>
    <InlineData("02303761", "ControlPannel_02_07a", "LCM_07a", "Type: LCM_07a")>
    <InlineData("02303763", "ControlPannel_02_07c", "LCM_07c", "Type: LCMC 16-8 Relay")>
    <InlineData("03303320", "ControlPannel_03_01", "MSS_R03 ", "Type: Mini Switch System LCM 16-8 Relay")>
    <InlineData("03303365", "ControlPannel_03_03e", "MSS_R03e", "Type: Mini Switch System")>
    <InlineData("04303120", "ControlPlate_04_01", Nothing, "Device Type: Switching System Plate")>
    <InlineData("05303661", "ControlPannel_05_01", "GW_06a", "Type: Micro Gateway")>
    Public Sub LoadFromFileShowsThePanelOfTheImagesType(ByVal id As String, ByVal panel As String, ByVal version As String, ByVal type As String)
        App.Begin()
        Dim path = App.NewFile("type.hex")
        App.WriteImage(path, App.FactoryImage(panel, id))
        App.Click(App.Form.Menu_LoadFromFile, path)
        App.OnUi(Sub()
                     Dim f = App.Form
                     Dim shown = f.Controls.OfType(Of UserControl)().Where(Function(c) c.Visible).Select(Function(c) c.Name)
                     Assert.Equal({panel}, shown)
                     Assert.Equal("Connected", f.lblDeviceConnected.Text)
                     If version IsNot Nothing Then
                         Assert.Equal("Version: " & version, f.lblDeviceVersion.Text)
                         Assert.Equal(version, f.FirmwareVersion)
                     End If
                     If type IsNot Nothing Then Assert.Equal(type, f.lblDeviceType.Text)
                     ' Every type label must begin with "Type: " once a leading "Device " is
                     ' removed, which is how the plate's "Device Type:" label passes.
                     Assert.StartsWith("Type: ", f.lblDeviceType.Text.Replace("Device ", ""))
                 End Sub)
        Assert.Empty(App.Messages)
    End Sub

    <Fact>
    Public Sub AnImageOfNoKnownTypeShowsNoPanel()
        App.Begin()
        ' An LCM panel is shown first, so the test proves that loading the unknown image hides it.
        App.Click(App.Form.LCMToolStripMenuItem)
        Dim path = App.NewFile("unknown.hex")
        App.WriteImage(path, Enumerable.Repeat("00", 128).ToArray())
        App.Click(App.Form.Menu_LoadFromFile, path)
        App.OnUi(Sub()
                     Assert.DoesNotContain(App.Form.Controls.OfType(Of UserControl)(), Function(c) c.Visible)
                     Assert.Equal("Not Connected", App.Form.lblDeviceConnected.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithNoPanelShownSaysTheTypeIsNotRecognised()
        App.Begin()
        App.OnUi(Sub() TypeSelection.HideAllTypes(True))
        Dim path = App.NewFile("none.hex")
        App.Click(App.Form.Menu_SaveToFile, path)
        Assert.Equal({"Save to file failed, unit type not reconised."}, App.Messages)
        ' The refused save must leave no file behind.
        Assert.False(IO.File.Exists(path))
    End Sub

End Class
