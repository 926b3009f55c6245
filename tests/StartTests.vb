''' <summary>
''' Checks the main window at load and after Begin. At load, 18 panels are recorded and none is
''' visible, and the version label and start button are shown. After Begin, the start button and
''' opening picture are hidden, and the menu bar shows its four items in order.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowAndStartUncoversTheWorkArea()
        App.Start()
        Assert.Equal(18, App.PanelsShownAtLoad.Length)
        Assert.DoesNotContain(True, App.PanelsShownAtLoad)
        Assert.Equal("Version: 1.0.0.X", App.VersionAtLoad)
        Assert.True(App.StartShownAtLoad)
        App.Begin()
        App.OnUi(Sub()
                     Assert.False(App.Form.cmdStart.Visible)
                     Assert.False(App.Form.picOpen.Visible)
                     Assert.True(App.Form.MenuStrip1.Visible)
                     ' The Com port setup item stays disabled, as the designer leaves it; its dialog
                     ' still builds with its picture.
                     Assert.False(App.Form.ComPortSetupButton.Enabled)
                     Using dialog As New Global.MisaNor.ComPortSetupScreen
                         Assert.NotNull(dialog.BackgroundImage)
                     End Using
                     Assert.True(App.Form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).SequenceEqual({"File", "Settings", "Offline", "Web Pages"}))
                 End Sub)
    End Sub

End Class
