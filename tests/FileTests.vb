''' <summary>
''' Saving while the LCMD 16-8 offline model is shown must produce an Intel HEX file of eight
''' 16-byte records plus the end record, whose data equals the first 128 display-memory entries.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub SaveToFileWritesTheShownPanelsImage()
        App.Begin()
        App.Click(App.Form.LCMD616RelayToolStripMenuItem)
        Dim path = App.NewFile("lcmd.hex")
        App.Click(App.Form.Menu_SaveToFile, path)
        Dim lines = IO.File.ReadAllLines(path)
        Assert.Equal(9, lines.Length)
        Assert.Equal(":00000001FF", lines(8))
        Assert.StartsWith(":1000000002303620", lines(0))
        Assert.Equal(App.OnUi(Function() App.Form.DisplayMemory.Take(128).ToArray()), App.ReadImage(path))
    End Sub

End Class
