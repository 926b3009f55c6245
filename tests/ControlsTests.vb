Imports System.Reflection

''' <summary>
''' Each test works on the one program instance that App starts and calls App.Begin first, so
''' messages and queued answers from an earlier test do not carry over.
''' </summary>
Public Class ControlsTests

    ''' <summary>A click on a tick box as the user makes it.</summary>
    Private Shared Sub ClickOn(ByVal box As Control)
        ' Control.OnClick is protected, so it is reached by reflection. It raises Click, which
        ' _8WayTickBox handles. A CheckBox also flips its own tick there, as on a real click,
        ' which fires CheckedChanged for _3WayTickBox.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The returned image is the saved file. The reload afterwards means the later checks on the
    ''' controls test what was read back from it.
    ''' </summary>
    Private Shared Function SaveAndReload(ByVal name As String) As String()
        Dim image = App.Save(name)
        App.Click(App.Form.Menu_LoadFromFile, IO.Path.Combine(App.WorkDir, name))
        Return image
    End Function

    <Fact>
    Public Sub LossOfDataTicksAndTimesRoundTripAndMatchOutput1CopiesThem()
        App.Begin()
        App.Click(App.Form.LCMToolStripMenuItem)
        Dim p = App.Form.ControlPannel_02_01
        App.OnUi(Sub()
                     ClickOn(p.Relay1StartupNoData.chkOn)
                     ' The time list's index is its value, so 9 here and 200 below are saved as
                     ' the bytes 09 and C8.
                     p.Relay1StartupNoData.ComboBox_Time.SelectedIndex = 9
                     p.LossOfDataAtStartupMatchOutput1.Checked = True
                     ClickOn(p.Relay3RunningNoData.chkOff)
                     p.Relay3RunningNoData.ComboBox_Time.SelectedIndex = 200
                 End Sub)
        Dim image = SaveAndReload("ticks.hex")
        ' With match output 1 ticked, relay 1's startup time of 9 fills all eight startup bytes,
        ' 32 to 39.
        Assert.Equal({"09", "09", "09", "09", "09", "09", "09", "09"}, image.Skip(32).Take(8))
        Assert.Equal("C8", image(42))
        ' Of bytes 48 to 55, only byte 50, the third, differs; that is where relay 3's running
        ' setting was set to Off.
        Assert.Equal({"10", "10", "12", "10", "10", "10", "10", "10"}, image.Skip(48).Take(8))
        App.OnUi(Sub()
                     Assert.True(p.Relay8StartupNoData.OnStatus)
                     Assert.False(p.Relay8StartupNoData.NothingStatus)
                     Assert.Equal(9, p.Relay8StartupNoData.SetGetTime)
                     Assert.True(p.Relay3RunningNoData.OffStatus)
                     Assert.Equal(200, p.Relay3RunningNoData.SetGetTime)
                 End Sub)
    End Sub

    <Fact>
    Public Sub RelayTickRoundTrips()
        App.Begin()
        App.Click(App.Form.LCMD616RelayToolStripMenuItem)
        Dim p = App.Form.ControlPannel_02_06
        ' The fifth tick is relay 5, so Status becomes 5 and byte 19 is saved as 05.
        App.OnUi(Sub() ClickOn(p._8WayTickBox2.Controls.OfType(Of CheckBox)()(4)))
        Dim image = SaveAndReload("relays.hex")
        Assert.Equal("05", image(19))
        App.OnUi(Sub()
                     Assert.Equal(5, p._8WayTickBox2.Status)
                     Assert.Equal({False, False, False, False, True, False, False, False}, p._8WayTickBox2.Controls.OfType(Of CheckBox)().Select(Function(c) c.Checked))
                 End Sub)
    End Sub

    <Fact>
    Public Sub PlateButtonTypesAndRelaysRoundTrip()
        App.Begin()
        Dim path = App.NewFile("plate.hex")
        Dim image = Enumerable.Repeat("00", 128).ToArray()
        ' Bytes 0 to 3 are the identity bytes; the rest stay 00 until the factory reset below.
        image(0) = "03" : image(1) = "30" : image(2) = "33" : image(3) = "20"
        App.WriteImage(path, image)
        App.Click(App.Form.Menu_LoadFromFile, path)
        ' The queued Yes answers the reset's confirmation box.
        App.Click(App.Form.ResetFactoryDefaultsToolStripMenuItem, DialogResult.Yes)
        Dim plate = App.Form.ControlPannel_03_01.ControlPlate_RelaySetup1
        App.OnUi(Sub()
                     Dim rows = plate.Controls.OfType(Of Panel)().ToList()
                     rows(1).Controls.OfType(Of RadioButton)()(3).Checked = True
                     ClickOn(rows(0).Controls.OfType(Of CheckBox)()(7))
                 End Sub)
        image = SaveAndReload("plate2.hex")
        Assert.Equal("AE", image(8))
        ' Byte 0x30 holds the same value that Relays_Button1 reads back after the eighth tick of
        ' the first row.
        Assert.Equal({"81", "02", "04", "08"}, image.Skip(&H30).Take(4))
        App.OnUi(Sub()
                     Assert.Equal("11", plate.Type_Button2)
                     Assert.Equal("10", plate.Type_Button1)
                     Assert.Equal("81", plate.Relays_Button1)
                 End Sub)
    End Sub

End Class
