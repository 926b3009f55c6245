Imports System.Reflection

''' <summary>
''' Each panel's own editing ends up in the image that Save to file writes, and loading that image
''' shows it again.
''' </summary>
Public Class PanelTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        App.StopDevice()
    End Sub

    ''' <summary>
    ''' Each row gives the panel, its id, a non-public control property, a value as text, the only
    ''' image entry expected to change and its saved hex. The bank-address rows save one more than
    ''' the value shown, e.g. Relay2BankAddress 4 saves "05".
    ''' </summary>
    <Theory>
    <InlineData("ControlPannel_01_01", "01303162", "Output1Zone", "5", 52, "05")>
    <InlineData("ControlPannel_01_01g", "01303167", "Output1Zone", "6", 52, "06")>
    <InlineData("ControlPannel_01_01j", "0130316A", "Output1Zone", "7", 52, "07")>
    <InlineData("ControlPannel_01_01m", "0130316D", "Output1Zone", "8", 52, "08")>
    <InlineData("ControlPannel_01_02", "01303220", "Output1_ChanNumber", "9", 65, "09")>
    <InlineData("ControlPannel_01_03", "01303320", "nudAddress3", "10", 21, "0A")>
    <InlineData("ControlPannel_01_03b", "01303362", "nudAddress5", "12", 25, "0C")>
    <InlineData("ControlPannel_02_01", "02303420", "Relay2BankAddress", "4", 18, "05")>
    <InlineData("ControlPannel_02_06", "02303620", "Relay5BankAddress", "3", 24, "04")>
    <InlineData("ControlPannel_02_07", "02303720", "Relay2BankAddress", "2", 18, "03")>
    <InlineData("ControlPannel_02_07a", "02303761", "Relay3DimAddress", "11", 77, "0B")>
    <InlineData("ControlPannel_02_07c", "02303763", "Relay4BankAddress", "5", 22, "06")>
    <InlineData("ControlPannel_03_01", "03303320", "hsbCP1Main", "9", 40, "09")>
    <InlineData("ControlPannel_03_03e", "03303365", "hsbCP2Back", "3", 33, "03")>
    <InlineData("ControlPlate_04_01", "04303120", "nudLED_Backlight", "12", 18, "0C")>
    <InlineData("ControlPannel_05_01", "05303120", "rb_05", "True", 16, "05")>
    Public Sub AnEditOnThePanelIsSavedAndLoadedAgain(ByVal panel As String, ByVal id As String, ByVal control As String, ByVal value As String, ByVal index As Integer, ByVal saved As String)
        App.Begin()
        Dim path = App.NewFile("panel.hex")
        App.WriteImage(path, App.FactoryImage(panel, id))
        ' The dimmers of the 01_01 kinds read the unit while they save.
        If panel.StartsWith("ControlPannel_01_01") Then
            ' Only for the 01_01 kinds is a device started from the same image and the interface
            ' found before the load.
            App.StartDevice(path)
            App.FindInterface()
        End If
        App.Click(App.Form.Menu_LoadFromFile, path)
        Dim before = App.Save("before.hex")
        Dim p = App.Form.Controls(panel)
        ' The control is found by reflection on a non-public instance property of that name, so
        ' renaming the control or making it public breaks the row.
        Dim c = CType(p.GetType().GetProperty(control, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p), Control)
        ' RadioButtons are read and set through Checked and every other control through Value,
        ' with late binding converting the text value to the property's type.
        Dim shown As Func(Of String) = Function() CStr(CallByName(c, If(TypeOf c Is RadioButton, "Checked", "Value"), CallType.Get))
        App.OnUi(Sub() CallByName(c, If(TypeOf c Is RadioButton, "Checked", "Value"), CallType.Let, value))
        Dim after = App.Save("after.hex")
        ' Of the 128 entries, only the row's index may differ between the two saves.
        Assert.Equal({index}, Enumerable.Range(0, 128).Where(Function(i) before(i) <> after(i)))
        Assert.Equal(saved, after(index))
        App.Click(App.Form.Menu_LoadFromFile, IO.Path.Combine(App.WorkDir, "after.hex"))
        App.OnUi(Sub() Assert.Equal(value, shown()))
        ' Loading the edited file and saving it again must give the same image, so load and save
        ' agree on the changed entry.
        Assert.Equal(after, App.Save("again.hex"))
    End Sub

    <Fact>
    Public Sub ShowingTheDsiDaliPanelKeepsEachOutputsLoadedLevels()
        App.Begin()
        Dim image = App.FactoryImage("ControlPannel_01_03b", "01303362")
        Dim path = App.NewFile("levels.hex")
        App.WriteImage(path, image)
        App.Click(App.Form.Menu_LoadFromFile, path)
        ' The second load uses the same panel with only entry 33 changed; the saved image must
        ' still equal it, so showing the panel again keeps the loaded levels.
        image(33) = "56"
        App.WriteImage(path, image)
        App.Click(App.Form.Menu_LoadFromFile, path)
        Assert.Equal(image, App.Save("levels-saved.hex"))
    End Sub

End Class
