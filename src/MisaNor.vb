' Runs the main window of a tool that reads, edits and writes the memory image of dimmer, relay
' and gateway units through a serial port, or prepares one offline from factory defaults.
' MisaNor_Load keeps the tab pages, fills both 301-entry memory arrays with "FF", stacks every
' panel at one spot and hides them. After that, each menu handler hides all panels, shows one,
' loads its defaults and sets the status labels. cmdFindInterface picks the port name on ComPort
' and enables Connect and Write. Connect asks Comms.GetMemoryFromUnit to read the unit, and Write
' refuses a type mismatch in entries 0 to 3 before sending DisplayMemory. The file menus save and
' load the image as Intel HEX text, and ResetFactoryDefaults chooses its panel by the exact text
' of lblDeviceType.
Imports System.Threading

Public Class MisaNor

    ''' <summary>
    ''' Each panel is created once with the form and lives as long as it does. MisaNor_Load places
    ''' all of them at the same point, so which one the user sees depends only on Visible.
    ''' </summary>
    Public ControlPannel_01_01 As New ControlPannel_01_01
    Public ControlPannel_01_01g As New ControlPannel_01_01g
    Public ControlPannel_01_01j As New ControlPannel_01_01j
    Public ControlPannel_01_01m As New ControlPannel_01_01m
    Public ControlPannel_01_02 As New ControlPannel_01_02
    Public ControlPannel_01_03 As New ControlPannel_01_03
    Public ControlPannel_01_03b As New ControlPannel_01_03b
    Public ControlPannel_02_01 As New ControlPannel_02_01
    Public ControlPannel_02_06 As New ControlPannel_02_06
    Public ControlPannel_02_07 As New ControlPannel_02_07
    Public ControlPannel_02_07a As New ControlPannel_02_07a
    Public controlPannel_02_07c As New ControlPannel_02_07c
    Public ControlPannel_03_01 As New ControlPannel_03_01
    Public ControlPannel_03_03e As New ControlPannel_03_03e
    Public ControlPlate_04_01 As New ControlPlate_04_01
    Public ControlPannel_05_01 As New ControlPannel_05_01
    Public ControlPannel_QS200Output1 As New ControlPannel_QS200Output
    Public ControlPannel_Memory As New ControlPannel_Memory

    ''' <summary>
    ''' Unit-side image, one two-character hex string per byte, indexes 0 to 300. Entries 0 to 3 are
    ''' compared as the type code in Write_Click and cmdNextUnit_Click, while 12, 113 and 114 steer
    ''' the address choice in cmdNextUnit_Click. The offline Uni handlers replace the whole array
    ''' with what SetFactoryDefaults returns, and cmdNextUnit_Click points it at DisplayMemory.
    ''' </summary>
    Public UnitMemory(300) As String
    Public strUnitMemory As String
    ''' <summary>
    ''' Image built from the panels, then sent by Write_Click or saved by Menu_SaveToFile_Click; the
    ''' save writes only indexes 0 to 127. Each of those entries has to parse as a two-digit hex
    ''' byte, or the save loop's Convert.ToInt32 throws.
    ''' </summary>
    Public DisplayMemory(300) As String
    ''' <summary>
    ''' References to TabPages taken at load. TabPages.Clear removes pages from the control, so
    ''' these references are the only way to put a page back later, as OfflineMenu_DBI_01b_4M_Click
    ''' does with pages 0 and 2.
    ''' </summary>
    Public TabStore_01_01_0 As Object, TabStore_01_01_1 As Object, TabStore_01_01_2 As Object
    Public TabStore_01_01g_0 As Object, TabStore_01_01g_1 As Object, TabStore_01_01g_2 As Object
    Public TabStore_01_01j_0 As Object, TabStore_01_01j_1 As Object, TabStore_01_01j_2 As Object, TabStore_01_01j_3 As Object
    Public TabStore_01_01m_0 As Object, TabStore_01_01m_1 As Object, TabStore_01_01m_2 As Object, TabStore_01_01m_3 As Object
    Public bolNoUpdate As Boolean = False
    Public bolStartup As Boolean = True 'stops form update on app startup
    Public bolCommsFail As Boolean = False
    ''' <summary>
    ''' Toggle for ReadMemoryToolStripMenuItem_Click; it is True while ControlPannel_Memory is the
    ''' panel on show.
    ''' </summary>
    Public bolMemory As Boolean = False

    Public FirmwareVersion As String = ""

    ''' <summary>
    ''' Reads the connected unit's memory with the debug box shown and, only on success, confirms it
    ''' and enables Write. A failed read leaves Write visible but disabled, so on this path a unit
    ''' has to be read before it can be written.
    ''' </summary>
    Private Sub cmdConnect_Click(sender As System.Object, e As System.EventArgs) Handles cmdConnect.Click
        Dim bolMemoryReadCorrectly As Boolean

        FirmwareVersion = ""

        cmdWrite.Visible = True
        cmdWrite.Enabled = False

        ' The plate panel is hidden and the form repainted at once, because GetMemoryFromUnit is
        ' called synchronously from this click handler and the old panel would otherwise stay
        ' drawn while the read runs.
        If ControlPlate_04_01.Visible = True Then
            ControlPlate_04_01.Visible = False
            Me.Update()
        End If

        bolMemoryReadCorrectly = Comms.GetMemoryFromUnit(True) 'True instructs the Getmemoryfromunit function to display the debug box

        If bolMemoryReadCorrectly Then
            MessageBox.Show("Data successfully read from unit.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
            cmdWrite.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets up the form once: sizes the status strip, shows the deployment version, keeps the tab
    ''' pages, resets both memory images and adds every panel at one location. HideAllTypes runs
    ''' last, after every panel is on the form.
    ''' </summary>
    Private Sub MisaNor_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Dim xx As Integer
        Dim loc As Point

        'adjust status bar sizes correctly
        xx = lblDeviceVersion.Width + lblDeviceVersion.Width + lblDeviceType.Width
        Dim y
        y = lbSoftwareVersion.Width
        Dim z
        z = StatusStrip.Width
        ' lbSoftwareVersion takes whatever width of the status strip is left after the widths
        ' summed in xx. For a 600-pixel strip and an xx of 350, it becomes 250 pixels wide.
        lbSoftwareVersion.Width = z - xx
        'set application title to software version
        Dim t As String
        Try
            ' My.Application.Deployment throws when the application was not installed through
            ' ClickOnce, for example when run from the debugger, and is missing where the runtime
            ' has no deployment support; it is bound late for that. In both cases the catch shows "X".
            t = "Version: 1.0.0." & CObj(My.Application).Deployment.CurrentVersion.MinorRevision
        Catch ex As Exception
            t = "Version: 1.0.0.X"
        End Try
        lbSoftwareVersion.Text = t

        'change intro picture protocol to bring front so that we dont need to reload it every time
        picOpen.BringToFront()
        ' The picture and start button stay over the panels until cmdStart_Click hides both.
        cmdStart.BringToFront()

        ' Indexes 0 to 2 are used for the 01_01 and 01_01g panels and 0 to 3 for 01_01j and
        ' 01_01m. Each TabControl needs at least that many pages at load, or Item throws
        ' ArgumentOutOfRangeException.
        TabStore_01_01_0 = ControlPannel_01_01.TabControl1.TabPages.Item(0)
        TabStore_01_01_1 = ControlPannel_01_01.TabControl1.TabPages.Item(1)
        TabStore_01_01_2 = ControlPannel_01_01.TabControl1.TabPages.Item(2)
        TabStore_01_01g_0 = ControlPannel_01_01g.TabControl1.TabPages.Item(0)
        TabStore_01_01g_1 = ControlPannel_01_01g.TabControl1.TabPages.Item(1)
        TabStore_01_01g_2 = ControlPannel_01_01g.TabControl1.TabPages.Item(2)
        TabStore_01_01j_0 = ControlPannel_01_01j.TabControl1.TabPages.Item(0)
        TabStore_01_01j_1 = ControlPannel_01_01j.TabControl1.TabPages.Item(1)
        TabStore_01_01j_2 = ControlPannel_01_01j.TabControl1.TabPages.Item(2)
        TabStore_01_01j_3 = ControlPannel_01_01j.TabControl1.TabPages.Item(3)
        TabStore_01_01m_0 = ControlPannel_01_01m.TabControl1.TabPages.Item(0)
        TabStore_01_01m_1 = ControlPannel_01_01m.TabControl1.TabPages.Item(1)
        TabStore_01_01m_2 = ControlPannel_01_01m.TabControl1.TabPages.Item(2)
        TabStore_01_01m_3 = ControlPannel_01_01m.TabControl1.TabPages.Item(3)
        ' The field already starts True; it is set again here so startup stays flagged while the
        ' panels are added and hidden.
        bolStartup = True
        ' All 301 entries of both images, 0 to 300, are set to "FF" before any panel or unit data
        ' is loaded. xx is reused as the loop counter, so its earlier width sum is gone after this
        ' loop.
        For xx = 0 To 300
            UnitMemory(xx) = "FF"
            DisplayMemory(xx) = "FF"   'clear out array
        Next xx
        ' All panels share this one location, 12 pixels in and 90 down, so they overlap fully.
        loc = New Point(12, 90)
        '***************************************************************************************************************************
        'Add User Control
        '***************************************************************************************************************************
        ControlPannel_01_01.Location = loc
        ' Panels are added to the form's own Controls collection, so they are children of this
        ' form for the rest of its life.
        Me.Controls.Add(ControlPannel_01_01)
        ControlPannel_01_01g.Location = loc
        Me.Controls.Add(ControlPannel_01_01g)
        ControlPannel_01_01j.Location = loc
        Me.Controls.Add(ControlPannel_01_01j)
        ControlPannel_01_01m.Location = loc
        Me.Controls.Add(ControlPannel_01_01m)
        ControlPannel_01_02.Location = loc
        Me.Controls.Add(ControlPannel_01_02)
        ControlPannel_01_03.Location = loc
        Me.Controls.Add(ControlPannel_01_03)
        ControlPannel_01_03b.Location = loc
        Me.Controls.Add(ControlPannel_01_03b)
        ControlPannel_02_01.Location = loc
        Me.Controls.Add(ControlPannel_02_01)
        ControlPannel_02_06.Location = loc
        Me.Controls.Add(ControlPannel_02_06)
        ControlPannel_02_07.Location = loc
        Me.Controls.Add(ControlPannel_02_07)
        ControlPannel_02_07a.Location = loc
        Me.Controls.Add(ControlPannel_02_07a)
        controlPannel_02_07c.Location = loc
        Me.Controls.Add(controlPannel_02_07c)
        ControlPannel_03_01.Location = loc
        Me.Controls.Add(ControlPannel_03_01)
        ControlPannel_03_03e.Location = loc
        Me.Controls.Add(ControlPannel_03_03e)
        ControlPlate_04_01.Location = loc
        Me.Controls.Add(ControlPlate_04_01)
        ControlPannel_05_01.Location = loc
        Me.Controls.Add(ControlPannel_05_01)
        ControlPannel_QS200Output1.Location = loc
        Me.Controls.Add(ControlPannel_QS200Output1)
        ControlPannel_Memory.Location = loc
        Me.Controls.Add(ControlPannel_Memory)

        '***************************************************************************************************************************
        'Hide User Control
        '***************************************************************************************************************************
        Call TypeSelection.HideAllTypes(True)

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the setup screen closes; its result is not checked here.
    ''' </summary>
    Private Sub ComPortSetupButton_Click(sender As Object, e As EventArgs) Handles ComPortSetupButton.Click
        Dim ScreenComSetup As New ComPortSetupScreen
        Call ScreenComSetup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes DisplayMemory to the unit after four checks in order: the port opens,
    ''' TypeSelection.GetData succeeds, a fresh read of the unit succeeds, and the type code in
    ''' entries 0 to 3 matches. A failure in the first or third check returns with no message from
    ''' this handler; the other two show one.
    ''' </summary>
    Private Sub Write_Click(sender As Object, e As EventArgs) Handles cmdWrite.Click
        Dim bolCommsTest As Boolean
        Dim bolMemoryReadCorrectly As Boolean
        Dim bolDisplay As Boolean
        Dim strUnit As String
        Dim strSelect As String
        Dim TypeMismatch As Boolean

' A Yes after a failed write jumps back here, so the port is opened, the panel data gathered and
' the unit read again before the next send.
try_again:

        bolCommsTest = Comms.OpenComms()
        If bolCommsTest = False Then
            Exit Sub
        End If
        ' A False from GetData is reported as a wrong unit type and stops the write before the
        ' unit is read at all.
        bolDisplay = TypeSelection.GetData()
        If bolDisplay = False Then
            MessageBox.Show("Data failed to be written to unit. Unit not the correct type.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        bolMemoryReadCorrectly = Comms.GetMemoryFromUnit(False) 'Read in data before sending to unit so that the function at the end can correct read sens data bytes

        If bolMemoryReadCorrectly = False Then
            Exit Sub
        End If
        strSelect = DisplayMemory(0) & DisplayMemory(1) & DisplayMemory(2) & DisplayMemory(3)
        strUnit = UnitMemory(0) & UnitMemory(1) & UnitMemory(2) & UnitMemory(3)
        ' The four type entries are compared one by one, and any differing pair sets TypeMismatch.
        ' For example, 11 22 33 44 against 11 22 33 45 differs only at index 3, which is enough to
        ' abort.
        TypeMismatch = False
        If DisplayMemory(0) = UnitMemory(0) Then
        Else
            TypeMismatch = True
        End If
        If DisplayMemory(1) = UnitMemory(1) Then
        Else
            TypeMismatch = True
        End If
        If DisplayMemory(2) = UnitMemory(2) Then
        Else
            TypeMismatch = True
        End If
        If DisplayMemory(3) = UnitMemory(3) Then
        Else
            TypeMismatch = True
        End If

        If TypeMismatch Then
            MessageBox.Show("Target unit type does not match data type that you are trying to send to it, operation aborted!", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' DisplayMemory is sent with a size argument of 128, the same byte count
        ' Menu_SaveToFile_Click writes as records. The Boolean result picks either the success
        ' message or the retry prompt.
        bolMemoryReadCorrectly = EE_Memory_Routines.SendIntelHexFile(DisplayMemory, 128)

        If bolMemoryReadCorrectly Then
            MessageBox.Show("Data successfully written to unit", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Else
            Dim m
            m = MessageBox.Show("Data failed to be written to unit, some data already in unit may of been lost. Would you like to try again?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            ' Yes restarts at try_again with no limit on the number of attempts. No ends the
            ' handler, with the unit possibly part-written, as the message says.
            If m = Windows.Forms.DialogResult.Yes Then
                GoTo try_again
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saves DisplayMemory entries 0 to 127 as an Intel HEX text file of eight 16-byte data records
    ''' and an end record. This happens only after TypeSelection.GetData has succeeded.
    ''' </summary>
    Private Sub Menu_SaveToFile_Click(sender As Object, e As EventArgs) Handles Menu_SaveToFile.Click
        Dim bolComeplete As Boolean
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer
        Dim strData As String

        ' Both file dialogs start in the folder kept in My.Settings.SaveDirectoy, and both
        ' handlers update that setting.
        SaveFileDialog1.InitialDirectory = My.Settings.SaveDirectoy
        Dim result As DialogResult = SaveFileDialog1.ShowDialog  'shows the open file dialog
        If result = Windows.Forms.DialogResult.OK Then 'user presses the save button
            Dim strFileName As String
            strFileName = SaveFileDialog1.FileName
            ' The chosen folder is stored as soon as the dialog returns OK, even if GetData then
            ' fails and nothing is written.
            My.Settings.SaveDirectoy = System.IO.Path.GetDirectoryName(strFileName)
            'create file name and open file
            Dim sw As System.IO.StreamWriter
            ' File.CreateText creates the file, replacing any existing one, after the type check.
            ' If GetData fails, no file is created or changed.
            Dim intMemorySize As Integer

            ' 128 bytes at 16 per record makes 128 / 16 - 1 = 7 the last x, so x runs from 0 to 7.
            intMemorySize = 128

            'only save file if the complete flag is true else get the data to fill in the missed information
            bolComeplete = TypeSelection.GetData()
            If bolComeplete = False Then
                Call MessageBox.Show("Save to file failed, unit type not reconised.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            sw = System.IO.File.CreateText(strFileName)

            For x = 0 To (intMemorySize / 16) - 1
                z = 0
                ' Each record is a colon, then the byte count 10 hex (16), a four-digit address
                ' written as "00" plus the low byte x*16, record type 00, 16 data bytes and a
                ' checksum. For x = 1 the prefix is :10001000.
                strData = ":10" 'start collum identifier
                ' The checksum sum starts at 16, the byte count, because an Intel HEX checksum
                ' covers every byte of the record after the colon.
                y = 16 'start checksum
                strData = strData & "00" & ((z + (x * 16)).ToString("X2")) 'memory location
                ' Only the low address byte is added because the high byte is written as a literal
                ' "00". With 128 bytes the low byte reaches at most 112, so it fits in one byte.
                y = y + z + (x * 16)
                strData = strData & "00" 'memory block
                Dim i As Integer
                Dim q As Integer
                For i = 0 To 15
                    q = (x * 16) + i
                    strData = strData & DisplayMemory(q)
                    Dim t As Integer
                    ' Each entry is parsed as base 16, so "FF" adds 255; an entry that is not
                    ' valid hex makes Convert.ToInt32 throw.
                    t = Convert.ToInt32(DisplayMemory(q), 16) 'convert string into integer so that we can add it to the check sum data
                    y = y + t 'add data to check sum data count
                Next
                ' This is a two's-complement checksum: the byte that makes all the record's bytes
                ' sum to 0 modulo 256. With all data "FF", x = 0 gives 16 + 0 + 16*255 = 4096;
                ' 4096 mod 256 is 0, and the outer Mod turns 256 into 00. x = 1 gives 4112,
                ' remainder 16, checksum 240, written F0.
                y = ((256 - (y Mod 256)) Mod 256)
                strData = strData & y.ToString("X2")
                sw.WriteLine(strData)

            Next

            ' End-of-file record: no data, address 0000, type 01, checksum FF.
            sw.WriteLine(":00000001FF")
            'Close the file
            sw.Close()
        End If

    End Sub

    ''' <summary>
    ''' Offline set-up for ControlPannel_02_01: hides every panel, shows this one with its defaults
    ''' and writes the status texts. The type text set here is one of the keys
    ''' ResetFactoryDefaultsToolStripMenuItem_Click matches, and this handler enables that menu
    ''' item.
    ''' </summary>
    Private Sub LCMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LCMToolStripMenuItem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_02_01.Visible = True
        Call ControlPannel_02_01.SetFactoryDefaults()
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: LCM 20-8 Relay"
        lblDeviceVersion.Text = "Version: LCM_04"
        ResetFactoryDefaultsToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads a whole file as text and hands it to EE_Memory_Routines.DecodeIntelHexFromUnit. On
    ''' True, the device type is worked out from UnitMemory and its panel shown; on False, a message
    ''' is shown and the panels stay as they were.
    ''' </summary>
    Private Sub Menu_LoadFromFile_Click(sender As Object, e As EventArgs) Handles Menu_LoadFromFile.Click
        'open file dialog to find correct file to load
        Dim bolCorrectData As Boolean
        OpenFileDialog1.InitialDirectory = My.Settings.SaveDirectoy
        Dim result As DialogResult = OpenFileDialog1.ShowDialog  'shows the open file dialog
        If result = Windows.Forms.DialogResult.OK Then 'user selects the filename they want
            Dim strFileName, strSave As String
            strFileName = OpenFileDialog1.FileName
            ' The folder is remembered before the file is read, so it is kept even when the file
            ' turns out to be invalid.
            My.Settings.SaveDirectoy = System.IO.Path.GetDirectoryName(strFileName)
            Dim sr As System.IO.StreamReader
            'Open the file name
            sr = System.IO.File.OpenText(strFileName)
            'read whole file in one go

            strSave = sr.ReadToEnd

            'close file
            sr.Close()
            ' The returned Boolean is the only check this handler makes on the file's contents.
            bolCorrectData = EE_Memory_Routines.DecodeIntelHexFromUnit(strSave) 'read data from file into memory 
            If bolCorrectData Then
                ' When the memory panel is showing it is left visible, so loading a file while
                ' viewing raw memory does not hide that view before GetDeviceType runs.
                If ControlPannel_Memory.Visible = False Then
                    TypeSelection.HideAllTypes(True)
                End If
                ' GetDeviceType is given UnitMemory, so the decode has to have left the file's
                ' image there for the right panel to be chosen.
                TypeSelection.GetDeviceType(UnitMemory) 'find device type and update user control
            Else
                MessageBox.Show("File does not contain valid data, please try another file.", "Zendarex Systems Ltd.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Offline set-up for ControlPannel_01_02 with one True flag to its defaults. This type text is
    ''' not one of the ResetFactoryDefaults keys.
    ''' </summary>
    Private Sub DBI02ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DBI02ToolStripMenuItem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_02.Visible = True
        Call ControlPannel_01_02.SetFactoryDefaults(True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad 3KW Dimmer"
        lblDeviceVersion.Text = "Version: DBI_02"
    End Sub

    ''' <summary>
    ''' Offline DBI_01b-AM set-up. Across the DBI_01b handlers the first flag is True and exactly
    ''' one of the other four is True: the second for AM and AS, the third for DM and DS, the fourth
    ''' for 4M and 4S, and the fifth for 2S.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_AM_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_AM.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, True, False, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin 1-10/Relay"
        lblDeviceVersion.Text = "Version: DBI_01b-AM"
        ' The M variants select rbMerlin and hide the DMX and QS200 choices. The S variants do the
        ' opposite, selecting rbQS200 and hiding rbMerlin while showing the other two.
        ControlPannel_01_01.rbMerlin.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = True
        ControlPannel_01_01.rbDMX.Visible = False
        ControlPannel_01_01.rbQS200.Visible = False
    End Sub

    ''' <summary>
    ''' Same as the AM handler except the third flag carries True, with DSI/DALI type text.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_DM_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_DM.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, False, True, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin DSI/DALI"
        lblDeviceVersion.Text = "Version: DBI_01b-DM"
        ControlPannel_01_01.rbMerlin.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = True
        ControlPannel_01_01.rbDMX.Visible = False
        ControlPannel_01_01.rbQS200.Visible = False

    End Sub

    ''' <summary>
    ''' Quad variant of the M group, with the fourth flag True; it also trims the tab pages below.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_4M_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_4M.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, False, False, True, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad 2KW Dimmer"
        lblDeviceVersion.Text = "Version: DBI_01b-4M"
        ControlPannel_01_01.rbMerlin.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = True
        ControlPannel_01_01.rbDMX.Visible = False
        ControlPannel_01_01.rbQS200.Visible = False

        'tab page handling
        ControlPannel_01_01.TabControl1.TabPages.Clear()
        ' Only pages 0 and 2 are put back, so page 1 is absent for this variant. The stored
        ' TabStore references are what make re-adding possible after Clear.
        ControlPannel_01_01.TabControl1.TabPages.Add(TabStore_01_01_0)
        ControlPannel_01_01.TabControl1.TabPages.Add(TabStore_01_01_2)

    End Sub

    ''' <summary>
    ''' S-group counterpart of the AM handler: same flags, but rbQS200 is selected and rbMerlin
    ''' hidden.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_AS_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_AS.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, True, False, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin 1-10/Relay"
        lblDeviceVersion.Text = "Version: DBI_01b-AS"
        ControlPannel_01_01.rbQS200.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = False
        ControlPannel_01_01.rbDMX.Visible = True
        ControlPannel_01_01.rbQS200.Visible = True
    End Sub

    ''' <summary>
    ''' S-group counterpart of the DM handler, with the same flags.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_DS_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_DS.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, False, True, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin DSI/DALI"
        lblDeviceVersion.Text = "Version: DBI_01b-DS"
        ControlPannel_01_01.rbQS200.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = False
        ControlPannel_01_01.rbDMX.Visible = True
        ControlPannel_01_01.rbQS200.Visible = True
    End Sub

    ''' <summary>
    ''' S-group counterpart of the 4M handler, with the same flags; unlike 4M, it leaves the tab
    ''' pages as they are.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_4S_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_4S.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, False, False, True, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad 3KW/Switch Mode Dimmer"
        lblDeviceVersion.Text = "Version: DBI_01b-4S"
        ControlPannel_01_01.rbQS200.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = False
        ControlPannel_01_01.rbDMX.Visible = True
        ControlPannel_01_01.rbQS200.Visible = True
    End Sub

    ''' <summary>
    ''' Offline set-up for a Uni variant on the 01_01j panel. Unlike the DBI_01b handlers,
    ''' SetFactoryDefaults here returns an array that replaces UnitMemory, so the unit image now
    ''' holds this panel's defaults.
    ''' </summary>
    Private Sub OfflineMenu_UniQuad1Kw_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniQuad1Kw.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, False, False, True, False, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad 1KW"
        lblDeviceVersion.Text = "Version: DBI_01j-4UB"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ' rbMerlin is checked after rbQS200, so where the two share a container Merlin ends up as
        ' the selection. All three protocol buttons stay visible for the Uni variants.
        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' These are the same seven flags as the 1KW handler, so both produce the same defaults and
    ''' differ only in the type text on the status bar.
    ''' </summary>
    Private Sub OfflineMenu_UniQuad2Kw_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniQuad2Kw.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, False, False, True, False, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad 2KW"
        lblDeviceVersion.Text = "Version: DBI_01j-4UB"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' The fourth flag is False and the fifth True here, the reverse of the quad handlers.
    ''' </summary>
    Private Sub OfflineMenu_UniTwin3Kw_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniTwin3Kw.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, False, False, False, True, False, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin 3KW"
        lblDeviceVersion.Text = "Version: DBI_01j-2UB"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' The third and sixth flags are also True for this DSI/DALI variant. The version text is
    ''' shared with the twin DSI handler.
    ''' </summary>
    Private Sub OfflineMenu_UniQuadDSI_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniQuadDSI.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, False, True, True, False, True, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad DSI/DALI"
        lblDeviceVersion.Text = "Version: DBI_01j-4UD"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' Same pattern as quad DSI, but with the fourth flag False and the fifth and seventh True.
    ''' </summary>
    Private Sub OfflineMenu_UniTwinDSI_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniTwinDSI.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, False, True, False, True, True, True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin DSI/DALI"
        lblDeviceVersion.Text = "Version: DBI_01j-4UD"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' The second flag is True instead of the third, with the quad settings in the fourth and
    ''' sixth.
    ''' </summary>
    Private Sub OfflineMenu_UniQuadRelay_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniQuadRelay.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, True, False, True, False, True, False)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Quad 1-10/Relay"
        lblDeviceVersion.Text = "Version: DBI_01j-4UA"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' Twin relay sets the second, fifth and seventh flags True. The version text DBI_01j-4UA is
    ''' shared with the quad relay handler.
    ''' </summary>
    Private Sub OfflineMenu_UniTwinRelay_Click(sender As Object, e As EventArgs) Handles OfflineMenu_UniTwinRelay.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01j.Visible = True
        UnitMemory = ControlPannel_01_01j.SetFactoryDefaults(True, True, False, False, True, False, True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin 1-10/Relay"
        lblDeviceVersion.Text = "Version: DBI_01j-4UA"

        ControlPannel_01_01j.rbQS200.Checked = True
        ControlPannel_01_01j.rbMerlin.Visible = True
        ControlPannel_01_01j.rbDMX.Visible = True
        ControlPannel_01_01j.rbQS200.Visible = True


        ControlPannel_01_01j.rbMerlin.Checked = True

        Dim Device_Type_Mask As String

        Device_Type_Mask = UnitMemory(114) 'get device mask

    End Sub

    ''' <summary>
    ''' Offline LCMD set-up on ControlPannel_02_06. Its type text is a ResetFactoryDefaults key,
    ''' this handler enables that item, and rbSwitching is selected after the defaults load.
    ''' </summary>
    Private Sub LCMD616RelayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LCMD616RelayToolStripMenuItem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_02_06.Visible = True
        Call ControlPannel_02_06.SetFactoryDefaults()
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: LCMD 16-8 Relay"
        lblDeviceVersion.Text = "Version: LCM_06"
        ControlPannel_02_06.rbSwitching.Checked = True
        ResetFactoryDefaultsToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Chooses which panel to reset from the exact type text on the status bar, after a Yes/No
    ''' confirmation. Only the four listed texts act; any other type text, including those the DBI
    ''' and Uni handlers set, falls through and nothing happens.
    ''' </summary>
    Private Sub ResetFactoryDefaultsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetFactoryDefaultsToolStripMenuItem.Click
        Select Case lblDeviceType.Text
            Case "Type: LCMD 16-8 Relay"
                Dim m
                m = MessageBox.Show("Are you sure you want to reset all settings back to factory defaults?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If m = Windows.Forms.DialogResult.Yes Then
                    Call ControlPannel_02_06.SetFactoryDefaults()
                End If
            Case "Type: LCM 20-8 Relay"
                Dim m
                m = MessageBox.Show("Are you sure you want to reset all settings back to factory defaults?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If m = Windows.Forms.DialogResult.Yes Then
                    Call ControlPannel_02_01.SetFactoryDefaults()
                End If
            Case "Type: Mini Switch System LCM 16-8 Relay"
                Dim m
                m = MessageBox.Show("Are you sure you want to reset all settings back to factory defaults?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If m = Windows.Forms.DialogResult.Yes Then
                    Call ControlPannel_03_01.SetFactoryDefaults(True)
                End If
            Case "Type: LCMC 16-8 Relay"
                Dim m
                m = MessageBox.Show("Are you sure you want to reset all settings back to factory defaults?", "Zendarex Systems Ltd.", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                If m = Windows.Forms.DialogResult.Yes Then
                    Call controlPannel_02_07c.SetFactoryDefaults()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Moves on to the next unit in a chain. It takes the address from the panel now showing and
    ''' adds one, re-reads the connected unit and, when that unit's type is supported, gives it the
    ''' new address and refreshes the panels from it.
    ''' </summary>
    Private Sub cmdNextUnit_Click(sender As Object, e As EventArgs) Handles cmdNextUnit.Click
        Dim bolMemoryReadCorrectly As Boolean
        ' Stays 1 when the type matches but no entry-113 value does. It also stays 1 when an error
        ' retry enters at try_again without passing through the first Select.
        Dim NewAddress As Integer = 1
        Dim Start_Up_Wizard_Name As String

        ' Uses the type code of the image already loaded, before the re-read below, so the address
        ' comes from the unit last set up.
        Start_Up_Wizard_Name = UnitMemory(0) & UnitMemory(1) & UnitMemory(2) & UnitMemory(3)
        Select Case Start_Up_Wizard_Name
            Case Is = "02303620"
                ' For example, a Relay8DimAddress of 5 gives 6 for the next unit.
                NewAddress = ControlPannel_02_06.Relay8DimAddress.Value + 1
            Case Is = "01303162"
                ' For these types, entry 113 picks the address box: "04" uses the four-output box
                ' and the other listed values use the two-output box. The If tests are separate,
                ' but since the values differ at most one applies.
                If UnitMemory(113) = "04" Then
                    NewAddress = ControlPannel_01_01.Output4QS200Address.Value + 1
                End If
                If UnitMemory(113) = "10" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "0A" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "09" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
            Case Is = "01303163"
                If UnitMemory(113) = "04" Then
                    NewAddress = ControlPannel_01_01.Output4QS200Address.Value + 1
                End If
                If UnitMemory(113) = "10" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "0A" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "09" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "0C" Then
                    NewAddress = ControlPannel_01_01.Output2QS200Address.Value + 1
                End If
            Case Is = "01303167"
                If UnitMemory(113) = "04" Then
                    NewAddress = ControlPannel_01_01g.Output4QS200Address.Value + 1
                End If
                ' For this value, entry 114 decides further: "06" takes the four-output box and
                ' anything else the two-output box. The "44" test below works the same way with
                ' "0C".
                If UnitMemory(113) = "06" Then
                    If UnitMemory(114) = "06" Then
                        NewAddress = ControlPannel_01_01g.Output4QS200Address.Value + 1
                    Else
                        NewAddress = ControlPannel_01_01g.Output2QS200Address.Value + 1
                    End If
                End If
                If UnitMemory(113) = "0C" Then
                    NewAddress = ControlPannel_01_01g.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "44" Then
                    If UnitMemory(114) = "0C" Then
                        NewAddress = ControlPannel_01_01g.Output4QS200Address.Value + 1
                    Else
                        NewAddress = ControlPannel_01_01g.Output2QS200Address.Value + 1
                    End If
                End If
                If UnitMemory(113) = "24" Then
                    NewAddress = ControlPannel_01_01g.Output4QS200Address.Value + 1
                End If
            Case Is = "0130316A"
                If UnitMemory(113) = "04" Then
                    NewAddress = ControlPannel_01_01j.Output4QS200Address.Value + 1
                End If
                If UnitMemory(113) = "06" Then
                    If UnitMemory(114) = "06" Then
                        NewAddress = ControlPannel_01_01j.Output4QS200Address.Value + 1
                    Else
                        NewAddress = ControlPannel_01_01j.Output2QS200Address.Value + 1
                    End If
                End If
                If UnitMemory(113) = "0C" Then
                    NewAddress = ControlPannel_01_01j.Output2QS200Address.Value + 1
                End If
                If UnitMemory(113) = "44" Then
                    If UnitMemory(114) = "0C" Then
                        NewAddress = ControlPannel_01_01j.Output4QS200Address.Value + 1
                    Else
                        NewAddress = ControlPannel_01_01j.Output2QS200Address.Value + 1
                    End If
                End If
                If UnitMemory(113) = "24" Then
                    NewAddress = ControlPannel_01_01j.Output4QS200Address.Value + 1
                End If
            ' An unknown type skips the read and goes straight to the error prompt.
            Case Else
                GoTo error_message
        End Select

' Retry target: a Retry re-reads the unit and keeps NewAddress unchanged.
try_again:
        bolMemoryReadCorrectly = Comms.GetMemoryFromUnit(False) 'read data from unit just in case it was change

        If bolMemoryReadCorrectly = True Then
            ' Dispatch is on the type just read, which can differ from the type used to pick
            ' NewAddress if another unit has been plugged in. A type not listed here, or either of
            ' the two types with entry 12 equal to 0, ends in the error prompt. A failed read
            ' exits with no message.
            Select Case UnitMemory(0) & UnitMemory(1) & UnitMemory(2) & UnitMemory(3)
                Case Is = "02303620"
                    Call ControlPannel_02_06.SetupNextUnit(NewAddress)
                    Call ControlPannel_02_06.Getdata()
                    ' Array assignment makes UnitMemory refer to the same array as DisplayMemory.
                    ' Changes made through either name then show in both, until one of them is
                    ' reassigned.
                    UnitMemory = DisplayMemory
                    Call TypeSelection.GetDeviceType(UnitMemory)
                Case Is = "01303162"
                    ' Entry 12 is parsed as hex; "00" gives 0 and leads to the error prompt
                    ' instead of an address change.
                    If Convert.ToInt32(UnitMemory(12), 16) <> 0 Then
                        Call ControlPannel_01_01.SetupNextUnit(NewAddress)
                        Call ControlPannel_01_01.GetData()
                        UnitMemory = DisplayMemory
                        Call TypeSelection.GetDeviceType(UnitMemory)
                    Else
                        GoTo error_message
                    End If
                Case Is = "01303163"
                    If Convert.ToInt32(UnitMemory(12), 16) <> 0 Then
                        Call ControlPannel_01_01.SetupNextUnit(NewAddress)
                        Call ControlPannel_01_01.GetData()
                        UnitMemory = DisplayMemory
                        Call TypeSelection.GetDeviceType(UnitMemory)
                    Else
                        GoTo error_message
                    End If
                Case Is = "01303167"
                    Call ControlPannel_01_01g.SetupNextUnit(NewAddress)
                    Call ControlPannel_01_01g.GetData()
                    UnitMemory = DisplayMemory
                    Call TypeSelection.GetDeviceType(UnitMemory)
                Case Is = "0130316A"
                    Call ControlPannel_01_01j.SetupNextUnit(NewAddress)
                    Call ControlPannel_01_01j.GetData()
                    UnitMemory = DisplayMemory
                    Call TypeSelection.GetDeviceType(UnitMemory)
                Case Else
                    GoTo error_message
            End Select
        End If
        ' Normal end; without it, control would fall through into error_message.
        Exit Sub

error_message:
        Dim m
        m = MessageBox.Show("Connected unit is not combatable with the Setup Next Unit function. Please check unit and connections and click Retry to try again.", "Zendarex Systems Ltd.", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        ' Retry jumps to try_again with no limit on attempts; Cancel leaves the handler.
        If m = Windows.Forms.DialogResult.Retry Then
            GoTo try_again
        End If

    End Sub

    ''' <summary>
    ''' Before showing the bus reader, asks the interface for its identity. ESC then "?" is written
    ''' and 100 ms allowed for the reply; an exact "+USB_01+" disables this menu item and stops. Any
    ''' other reply, or a port that fails to open, still leads to the panel being shown.
    ''' </summary>
    Private Sub ReadQS200OutputBusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadQS200OutputBusToolStripMenuItem.Click
        'Check that QS USB Interface is connected before displaying screen
        Dim bolInterfaceFound As Boolean

        bolInterfaceFound = Comms.OpenComms()
        If bolInterfaceFound Then
            ' Old input is dropped first so ReadExisting returns only the reply to this query.
            ComPort.DiscardInBuffer()
            ComPort.Write(Chr(27) + "?") 'send command
            Thread.Sleep(100)
            Dim strInterfaceFound As String
            strInterfaceFound = ComPort.ReadExisting()
            ' The comparison is exact, so a reply that has not fully arrived within 100 ms will
            ' not match.
            If strInterfaceFound = "+USB_01+" Then
                MessageBox.Show("This function is not available with Your version of QS USB Interface.")
                ReadQS200OutputBusToolStripMenuItem.Enabled = False
                Exit Sub
            End If
        End If


        Call TypeSelection.HideAllTypes(False)
        ControlPannel_QS200Output1.Visible = True
        MessageBox.Show("Please ensure your QS USB Interface is connected to the System QS200 ouput bus", "Zendarex Systems Ltd.")
    End Sub

    ''' <summary>
    ''' The only DBI_01b handler with the fifth flag True; like the other S variants, it selects
    ''' rbQS200.
    ''' </summary>
    Private Sub OfflineMenu_DBI_01b_2S_Click(sender As Object, e As EventArgs) Handles OfflineMenu_DBI_01b_2S.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_01.Visible = True
        Call ControlPannel_01_01.SetFactoryDefaults(True, False, False, False, True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Twin 5KW/Switch Mode Dimmer"
        lblDeviceVersion.Text = "Version: DBI_01b-2S"
        ControlPannel_01_01.rbQS200.Checked = True
        ControlPannel_01_01.rbMerlin.Visible = False
        ControlPannel_01_01.rbDMX.Visible = True
        ControlPannel_01_01.rbQS200.Visible = True
    End Sub

    ''' <summary>
    ''' The version text is left as just the prefix, and this type text is not one of the
    ''' ResetFactoryDefaults keys.
    ''' </summary>
    Private Sub Offline_MiniSwitchSystem_Click(sender As Object, e As EventArgs) Handles Offline_MiniSwitchSystem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_03_03e.Visible = True
        Call ControlPannel_03_03e.SetFactoryDefaults(True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Mini Switch System"
        lblDeviceVersion.Text = "Version: "
    End Sub

    ''' <summary>
    ''' Shows or hides two extra menu items by mouse button. A right-click while the label reads
    ''' "Not Connected" shows them; a left-click hides them whatever the text.
    ''' </summary>
    Private Sub lblDeviceConnected_MouseDown(sender As Object, e As MouseEventArgs) Handles lblDeviceConnected.MouseDown
        ' MouseButtons is the form's view of the buttons held at this moment, and it is read here
        ' instead of e.Button.
        If MouseButtons = Windows.Forms.MouseButtons.Right Then
            If lblDeviceConnected.Text = "Not Connected" Then
                ReadQS200OutputBusToolStripMenuItem.Visible = True
                ReadMemoryToolStripMenuItem.Visible = True
            End If
        End If

        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            ReadQS200OutputBusToolStripMenuItem.Visible = False
            ReadMemoryToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closes and frees the serial port on the way out; any exception from either call is swallowed
    ''' so the form still closes.
    ''' </summary>
    Private Sub MisaNor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ComPort.Close()
            ComPort.Dispose()
        Catch ex As Exception
            'do nothing as we are closing app
        End Try
    End Sub

    ''' <summary>
    ''' Each click flips bolMemory. Going to True hides all panels and shows the memory panel; going
    ''' to False just hides them all.
    ''' </summary>
    Private Sub ReadMemoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadMemoryToolStripMenuItem.Click
        If bolMemory Then
            bolMemory = False
            Call TypeSelection.HideAllTypes(True)
        Else
            Call TypeSelection.HideAllTypes(True) 'hide all user control
            bolMemory = True
            ControlPannel_Memory.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Searches USB serial devices for exactly one interface and points ComPort at it. For each
    ''' device whose description contains "TTL232R", it opens the device through D2XX_Unit_NET to
    ''' read its COM number, closes it, then opens that port and sends ESC "?". Replies starting
    ''' "+USB" count as interfaces, and one starting "*" stops with a warning.
    ''' </summary>
    Private Sub cmdFindInterface_Click(sender As Object, e As EventArgs) Handles cmdFindInterface.Click
        '***************************************************************************************************************************
        'This function will insure that only the USB interface is connected and will set the serial port to the correct number
        '***************************************************************************************************************************
        Dim CommPortString As String
        ' Per-device results indexed by device number. ReDim gives fresh 256-entry arrays on each
        ' pass, so at most 256 devices fit and replies from an earlier pass never carry over.
        Dim FT_Port_Array() As Integer
        Dim FT_SerialNumber_Array() As String
        Dim FT_Description_Array() As String
        Dim FT_Open_Array() As Boolean
        Dim FT_Reply_Array() As String
        Dim FT_Return_Value As Short
        Dim FT_Device_Count As Short
        Dim FT_Device_Counter As Short
        Dim FT_SerialNumber As String
        Dim FT_Description As String
        Dim USB_Found_Not_Found_count As Short
        Dim USB_Search_Counter As Short
        Dim CommPort_Counter As Short
        Dim RetryCounter As Short
        Dim PortOpen As Boolean
        Dim ReturnedString As String
        Dim Set_Up_Comms As Boolean
        Dim SerialPortNumber As String
        Dim strMessage As String

Start_Search_Again:

        '***************************************************************************************************************************
        'This is the retry line if something fails
        '***************************************************************************************************************************
        RetryCounter = 100
        ' There are up to 100 passes per round and 10 rounds. After the message, Retry starts the
        ' search again with fresh counters and Cancel ends it.
        USB_Search_Counter = 10

' Every GoTo Try_Again lands here and spends one from RetryCounter. When it drops below 1 a round
' ends: USB_Search_Counter goes down, the port is closed and RetryCounter reset. After the tenth
' round, the Retry/Cancel prompt appears.
Try_Again:

        '***************************************************************************************************************************
        'First try to count how many FTDI devices are connected
        '***************************************************************************************************************************
        RetryCounter = RetryCounter - 1
        If RetryCounter < 1 Then
            USB_Search_Counter = USB_Search_Counter - 1
            If USB_Search_Counter < 1 Then
                If MessageBox.Show("Cannot find a QS USB Interface connected to this PC", "Zendarex Systems Ltd.", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Retry Then
                    GoTo Start_Search_Again
                End If
                Exit Sub
            End If
            'We get here if the USB interface is not connected
            ComPort.Close()
            ' Reset to 100 for the next round; because of the decrement at Try_Again, the first
            ' pass of each round sees 99.
            RetryCounter = 100
            GoTo Try_Again
        End If

        '***************************************************************************************************************************
        'Reset the search for a USB all-in-one device
        '***************************************************************************************************************************
        ReDim FT_SerialNumber_Array(255)
        ReDim FT_Description_Array(255)
        ReDim FT_Open_Array(255)
        ReDim FT_Port_Array(255)
        ReDim FT_Reply_Array(255)

        '***************************************************************************************************************************
        'Get the number of FTDI connected devices
        '***************************************************************************************************************************
        FT_Return_Value = D2XX_Unit_NET.GetFTDeviceCount()
        ' A nonzero status from the library starts the pass again instead of stopping the search.
        If FT_Return_Value <> 0 Then
            '***************************************************************************************************************************
            'We get here if there is an error trying to find the device
            '***************************************************************************************************************************
            GoTo Try_Again
        End If

        '***************************************************************************************************************************
        'Loop through all the FTDI devices connected
        '***************************************************************************************************************************
        FT_Device_Count = D2XX_Unit_NET.FT_Device_Count
        ' Each D2XX_Unit_NET call leaves its answer in a field of that module, such as
        ' FT_Serial_Number or FT_Description, which is read straight after the call that set it.
        For FT_Device_Counter = 0 To FT_Device_Count - 1
            '***************************************************************************************************************************
            'Get the Serial number of this device
            '***************************************************************************************************************************
            FT_Return_Value = D2XX_Unit_NET.GetFTDeviceSerialNumber(FT_Device_Counter)
            If FT_Return_Value <> 0 Then
                '***************************************************************************************************************************
                'If we get here then we have got an error
                '***************************************************************************************************************************
                ComPort.Close()
                GoTo Try_Again
            End If
            FT_SerialNumber = D2XX_Unit_NET.FT_Serial_Number
            FT_SerialNumber_Array(FT_Device_Counter) = FT_SerialNumber
            '***************************************************************************************************************************
            'Get the device name of this device
            '***************************************************************************************************************************
            FT_Return_Value = D2XX_Unit_NET.GetFTDeviceDescription(FT_Device_Counter)
            If FT_Return_Value <> 0 Then
                '***************************************************************************************************************************
                'If we get here then we have got an error
                '***************************************************************************************************************************
                GoTo Try_Again
            End If
            FT_Description = D2XX_Unit_NET.FT_Description
            FT_Description_Array(FT_Device_Counter) = FT_Description
            '***************************************************************************************************************************
            'If we get here and the first half of the name file name is So the text string is found
            '***************************************************************************************************************************
            If FT_Description.Contains("TTL232R") Then
                '***************************************************************************************************************************
                'Now Open this device and read the COMM port number 
                '***************************************************************************************************************************
                FT_Return_Value = D2XX_Unit_NET.Open_USB_Device_By_Index(FT_Device_Counter)
                ' The device is opened by index only to learn its COM number. It is closed again
                ' before ComPort opens that same number below.
                If FT_Return_Value <> 0 Then
                    '***************************************************************************************************************************
                    'If we get here then we have got an error
                    '***************************************************************************************************************************
                    GoTo Try_Again
                End If
                '***************************************************************************************************************************
                'Now get the COMM port that this FTDI device is set to
                '***************************************************************************************************************************
                FT_Return_Value = D2XX_Unit_NET.GetFT_ComPort(FT_Device_Counter)
                If FT_Return_Value <> 0 Then
                    '***************************************************************************************************************************
                    'If we get here then we have got an error
                    '***************************************************************************************************************************
                    GoTo Try_Again
                End If
                FT_Port_Array(FT_Device_Counter) = D2XX_Unit_NET.FT_ComPort
                '***************************************************************************************************************************
                'Now close the connection
                '***************************************************************************************************************************
                FT_Return_Value = D2XX_Unit_NET.Close_USB_Device()
                If FT_Return_Value <> 0 Then
                    '***************************************************************************************************************************
                    'If we get here then we have got an error
                    '***************************************************************************************************************************
                    GoTo Try_Again
                End If
                '***************************************************************************************************************************
                'Now we know what COMM port is assigned to the USB device we can now change the COMM port number to it
                '***************************************************************************************************************************
                CommPortString = "COM" & FT_Port_Array(FT_Device_Counter).ToString
                ' The port number becomes a name; for example, "COM" & 7 gives "COM7".
                ComPort.PortName = CommPortString
                Set_Up_Comms = Comms.OpenComms()
                If Set_Up_Comms Then
                    ' The probe sends ESC then "?" and waits 500 ms before taking whatever has
                    ' arrived. A device that answers later than that has only a partial reply, or
                    ' none, stored.
                    ComPort.Write(Chr(27) + "?") 'send command
                    Thread.Sleep(500)
                    ReturnedString = ComPort.ReadExisting()
                    FT_Reply_Array(FT_Device_Counter) = ReturnedString
                End If
                ' Closed after each probe, whether or not it opened, so the next device starts
                ' with the port free.
                ComPort.Close()
                '***************************************************************************************************************************
                'Now that we know what COMM port the USB is attached to we can luck for a QS device on that COMM port
                '***************************************************************************************************************************

            End If
        Next

        '***************************************************************************************************************************
        'Here Loop through all the FTDI devices to see how many QS devices we can find
        '***************************************************************************************************************************
        USB_Found_Not_Found_count = 0
        ' Holds the last port whose reply starts "+USB"; it is used only when exactly one such
        ' reply was found.
        SerialPortNumber = Nothing
        For CommPort_Counter = 0 To FT_Device_Count - 1
            ' Devices not matching "TTL232R", and those whose port failed to open, keep no reply.
            ' In VB, a string compared with Nothing is treated as empty, so empty replies are
            ' skipped too.
            If FT_Reply_Array(CommPort_Counter) <> Nothing Then
                ' Ordinal StartsWith matches the exact characters, independent of culture.
                If FT_Reply_Array(CommPort_Counter).StartsWith("+USB", StringComparison.Ordinal) Then
                    USB_Found_Not_Found_count = USB_Found_Not_Found_count + 1
                    SerialPortNumber = "COM" & FT_Port_Array(CommPort_Counter)

                ElseIf FT_Reply_Array(CommPort_Counter).StartsWith("*", StringComparison.Ordinal) Then
                    '***************************************************************************************************************
                    'We probably have a system controler running or a QS USB interface running one of its old firmware versions
                    '***************************************************************************************************************
                    strMessage = "Warning, your QS USB Interface may be connected to a QS System Processor" & Chr(13) & Chr(10)
                    strMessage = strMessage & Chr(13) & Chr(10)
                    strMessage = strMessage & "If you are trying to connect to a QS System Processor please use QS Lights2 or QS Setup." & Chr(13) & Chr(10)
                    ' This warning ends the search at once, even if an interface reply from
                    ' another device was counted earlier in the loop.
                    MessageBox.Show(strMessage, "Zendarex Systems Ltd.", MessageBoxButtons.OK)
                    Exit Sub
                End If
            End If
        Next

        '***************************************************************************************************************************
        'Here we have to do final checks and function out put
        '***************************************************************************************************************************
        If USB_Found_Not_Found_count = 1 Then
            'This is what we need
            'so just check the QS interface is found and return
            ComPort.PortName = SerialPortNumber
            ' The one interface found is opened on its port. On success the find button is hidden
            ' and the connect, write and plate buttons are made usable; if the port will not open,
            ' the handler goes back to Try_Again and runs a full pass again.
            PortOpen = Comms.OpenComms()
            If PortOpen Then
                cmdFindInterface.Visible = False
                cmdConnect.Enabled = True
                cmdWrite.Enabled = True
                cmdConnectToPlate.Visible = True
                cmdConnectToPlate.Enabled = True
                MessageBox.Show("QS USB Interface has been found and activated", "Zendarex Systems Ltd.", MessageBoxButtons.OK)
                Exit Sub
            End If
            GoTo Try_Again
        End If

        If USB_Found_Not_Found_count = 0 Then
            MessageBox.Show("Could not find a QS USB Interface, please ensure one is connected to this PC and try again.", "Zendarex Systems Ltd.", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Two or more "+USB" replies stop the search without choosing either port, leaving
        ' ComPort's name at the last probed device.
        If USB_Found_Not_Found_count > 1 Then
            MessageBox.Show("Warning, more than one QS USB Interface was detected, please ensure only one is connected and then try again.", "Zendarex Systems Ltd.", MessageBoxButtons.OK)
            Exit Sub
        End If

        MessageBox.Show("Could not find a QS USB Interface, please ensure one is connected to this PC and try again.", "Zendarex Systems Ltd.", MessageBoxButtons.OK)
    End Sub

    Private Sub lblDeviceType_TextChanged(sender As Object, e As EventArgs) Handles lblDeviceType.TextChanged
        Dim strDeviceType As String
        strDeviceType = lblDeviceType.Text
    End Sub

    Private Sub cmdNextUnit_VisibleChanged(sender As Object, e As EventArgs) Handles cmdNextUnit.VisibleChanged
        If cmdNextUnit.Visible = False Then
            Dim hidden As Object = 1
        End If
    End Sub

    ''' <summary>
    ''' Switches to the plate panel: hides all panels, shows ControlPlate_04_01 and the Connect
    ''' button, and hides Write and Next Unit. cmdConnect_Click hides this plate again before it
    ''' reads.
    ''' </summary>
    Private Sub cmdConnectToPlate_Click(sender As Object, e As EventArgs) Handles cmdConnectToPlate.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        With Me
            .ControlPlate_04_01.Visible = True
            .cmdConnect.Visible = True
            .cmdWrite.Visible = False
            .cmdNextUnit.Visible = False
        End With
    End Sub

    Private Sub cmdConnect_EnabledChanged(sender As Object, e As EventArgs) Handles cmdConnect.EnabledChanged

    End Sub

    ''' <summary>
    ''' Offline LCMC set-up on controlPannel_02_07c. Its type text is a ResetFactoryDefaults key,
    ''' this handler enables that item, and rbSwitching is selected after the defaults load.
    ''' </summary>
    Private Sub LCMC168RelayWithCurtainControlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LCMC168RelayWithCurtainControlToolStripMenuItem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        controlPannel_02_07c.Visible = True
        Call controlPannel_02_07c.SetFactoryDefaults()
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: LCMC 16-8 Relay"
        lblDeviceVersion.Text = "Version: LCM_07c"
        controlPannel_02_07c.rbSwitching.Checked = True
        ResetFactoryDefaultsToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Offline set-up on ControlPannel_01_03b, selecting rbDSI; this type text is not a
    ''' ResetFactoryDefaults key.
    ''' </summary>
    Private Sub System8ChDSIDALIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles System8ChDSIDALIToolStripMenuItem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_01_03b.Visible = True
        Call ControlPannel_01_03b.SetFactoryDefaults(True, False, False, False, True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: 8Ch DSI/DALI"
        lblDeviceVersion.Text = "Version: DBI_03b"
        ControlPannel_01_03b.rbDSI.Checked = True
    End Sub

    Private Sub Menu_Exit_Click(sender As Object, e As EventArgs) Handles Menu_Exit.Click
        Me.Close()
    End Sub

    Private Sub cmdWrite_VisibleChanged(sender As Object, e As EventArgs) Handles cmdWrite.VisibleChanged
        Dim strVisible
        If cmdWrite.Visible Then
            strVisible = "True"
        Else
            strVisible = "False"
        End If
    End Sub

    ''' <summary>
    ''' Dismisses the intro picture and its button; Load brought both to the front.
    ''' </summary>
    Private Sub cmdStart_Click(sender As Object, e As EventArgs) Handles cmdStart.Click
        cmdStart.Visible = False
        picOpen.Visible = False
        ' New Point is (0, 0) and is taken as a size of 0 by 0. A zero MaximumSize means no upper
        ' limit, so the form can grow freely after the intro.
        Me.MaximumSize = New Point
    End Sub

    ''' <summary>
    ''' Opens the address through the shell, which hands it to the default browser.
    ''' </summary>
    Private Sub ZendarexToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZendarexToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.Zendarex.example")
    End Sub

    Private Sub ObvavanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObvavanToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.Obvavan.example")
    End Sub

    Private Sub OfflineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OfflineToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Offline gateway set-up: ControlPannel_05_01 gets defaults from two True flags. This type
    ''' text is not a ResetFactoryDefaults key.
    ''' </summary>
    Private Sub PSUGatewayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PSUGatewayToolStripMenuItem.Click
        Call TypeSelection.HideAllTypes(True) 'hide all user control
        ControlPannel_05_01.Visible = True
        Call ControlPannel_05_01.SetFactoryDefaults(True, True)
        lblDeviceConnected.Text = "Not Connected"
        lblDeviceType.Text = "Type: Micro Gateway"
        lblDeviceVersion.Text = "Version: GW_06a"

        ' rbAddress and rb_01 are checked after the defaults load, so they are the starting
        ' selections.
        With ControlPannel_05_01
            .rbAddress.Checked = True
            .rb_01.Checked = True
        End With


    End Sub
End Class
