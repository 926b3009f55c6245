<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MisaNor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_SaveToFile = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_LoadFromFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ComPortSetupButton = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetFactoryDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadQS200OutputBusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReadMemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DBI02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.OfflineMenu_DBI_01b_AM = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_DBI_01b_DM = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_DBI_01b_4M = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.OfflineMenu_DBI_01b_AS = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_DBI_01b_DS = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_DBI_01b_4S = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_DBI_01b_2S = New System.Windows.Forms.ToolStripMenuItem
        Me.System8ChDSIDALIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.OfflineMenu_UniQuad1Kw = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_UniQuad2Kw = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_UniTwin3Kw = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_UniQuadDSI = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_UniTwinDSI = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_UniQuadRelay = New System.Windows.Forms.ToolStripMenuItem
        Me.OfflineMenu_UniTwinRelay = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.LCMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LCMD616RelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LCMC168RelayWithCurtainControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Offline_MiniSwitchSystem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.PSUGatewayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebPagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZendarexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ObvavanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ComPort = New System.IO.Ports.SerialPort(Me.components)
        Me.cmdConnect = New System.Windows.Forms.Button
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.lblDeviceConnected = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblDeviceType = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblDeviceVersion = New System.Windows.Forms.ToolStripStatusLabel
        Me.lbSoftwareVersion = New System.Windows.Forms.ToolStripStatusLabel
        Me.cmdWrite = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblProgressLabel = New System.Windows.Forms.Label
        Me.cmdNextUnit = New System.Windows.Forms.Button
        Me.cmdFindInterface = New System.Windows.Forms.Button
        Me.cmdConnectToPlate = New System.Windows.Forms.Button
        Me.cmdStart = New System.Windows.Forms.Button
        Me.picOpen = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.picOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'CloseToolStripMenuItem1
        '
        Me.CloseToolStripMenuItem1.Name = "CloseToolStripMenuItem1"
        Me.CloseToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem1.Text = "Close"
        '
        'SettingsToolStripMenuItem1
        '
        Me.SettingsToolStripMenuItem1.Name = "SettingsToolStripMenuItem1"
        Me.SettingsToolStripMenuItem1.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem1.Text = "Settings"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.OfflineToolStripMenuItem, Me.WebPagesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1006, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Exit, Me.ToolStripSeparator1, Me.Menu_SaveToFile, Me.Menu_LoadFromFile})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'Menu_Exit
        '
        Me.Menu_Exit.Name = "Menu_Exit"
        Me.Menu_Exit.Size = New System.Drawing.Size(148, 22)
        Me.Menu_Exit.Text = "Exit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'Menu_SaveToFile
        '
        Me.Menu_SaveToFile.Name = "Menu_SaveToFile"
        Me.Menu_SaveToFile.Size = New System.Drawing.Size(148, 22)
        Me.Menu_SaveToFile.Text = "Save to file"
        '
        'Menu_LoadFromFile
        '
        Me.Menu_LoadFromFile.Name = "Menu_LoadFromFile"
        Me.Menu_LoadFromFile.Size = New System.Drawing.Size(148, 22)
        Me.Menu_LoadFromFile.Text = "Load from file"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComPortSetupButton, Me.ResetFactoryDefaultsToolStripMenuItem, Me.ReadQS200OutputBusToolStripMenuItem, Me.ReadMemoryToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem2.Text = "Settings"
        '
        'ComPortSetupButton
        '
        Me.ComPortSetupButton.Enabled = False
        Me.ComPortSetupButton.Name = "ComPortSetupButton"
        Me.ComPortSetupButton.Size = New System.Drawing.Size(199, 22)
        Me.ComPortSetupButton.Text = "Com port setup"
        '
        'ResetFactoryDefaultsToolStripMenuItem
        '
        Me.ResetFactoryDefaultsToolStripMenuItem.Enabled = False
        Me.ResetFactoryDefaultsToolStripMenuItem.Name = "ResetFactoryDefaultsToolStripMenuItem"
        Me.ResetFactoryDefaultsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ResetFactoryDefaultsToolStripMenuItem.Text = "Reset factory Defaults"
        '
        'ReadQS200OutputBusToolStripMenuItem
        '
        Me.ReadQS200OutputBusToolStripMenuItem.Name = "ReadQS200OutputBusToolStripMenuItem"
        Me.ReadQS200OutputBusToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ReadQS200OutputBusToolStripMenuItem.Text = "Read QS200 Output Bus"
        Me.ReadQS200OutputBusToolStripMenuItem.Visible = False
        '
        'ReadMemoryToolStripMenuItem
        '
        Me.ReadMemoryToolStripMenuItem.Name = "ReadMemoryToolStripMenuItem"
        Me.ReadMemoryToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ReadMemoryToolStripMenuItem.Text = "Read Memory"
        '
        'OfflineToolStripMenuItem
        '
        Me.OfflineToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DBI02ToolStripMenuItem, Me.ToolStripSeparator2, Me.OfflineMenu_DBI_01b_AM, Me.OfflineMenu_DBI_01b_DM, Me.OfflineMenu_DBI_01b_4M, Me.ToolStripSeparator3, Me.OfflineMenu_DBI_01b_AS, Me.OfflineMenu_DBI_01b_DS, Me.OfflineMenu_DBI_01b_4S, Me.OfflineMenu_DBI_01b_2S, Me.System8ChDSIDALIToolStripMenuItem, Me.ToolStripSeparator4, Me.OfflineMenu_UniQuad1Kw, Me.OfflineMenu_UniQuad2Kw, Me.OfflineMenu_UniTwin3Kw, Me.OfflineMenu_UniQuadDSI, Me.OfflineMenu_UniTwinDSI, Me.OfflineMenu_UniQuadRelay, Me.OfflineMenu_UniTwinRelay, Me.ToolStripSeparator5, Me.LCMToolStripMenuItem, Me.LCMD616RelayToolStripMenuItem, Me.LCMC168RelayWithCurtainControlToolStripMenuItem, Me.Offline_MiniSwitchSystem, Me.ToolStripSeparator6, Me.PSUGatewayToolStripMenuItem})
        Me.OfflineToolStripMenuItem.Name = "OfflineToolStripMenuItem"
        Me.OfflineToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.OfflineToolStripMenuItem.Text = "Offline"
        '
        'DBI02ToolStripMenuItem
        '
        Me.DBI02ToolStripMenuItem.Name = "DBI02ToolStripMenuItem"
        Me.DBI02ToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.DBI02ToolStripMenuItem.Text = "Quad 3KW Dimmer"
        Me.DBI02ToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(272, 6)
        Me.ToolStripSeparator2.Visible = False
        '
        'OfflineMenu_DBI_01b_AM
        '
        Me.OfflineMenu_DBI_01b_AM.Name = "OfflineMenu_DBI_01b_AM"
        Me.OfflineMenu_DBI_01b_AM.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_AM.Text = "Merlin Twin 1-10/Relay"
        Me.OfflineMenu_DBI_01b_AM.Visible = False
        '
        'OfflineMenu_DBI_01b_DM
        '
        Me.OfflineMenu_DBI_01b_DM.Name = "OfflineMenu_DBI_01b_DM"
        Me.OfflineMenu_DBI_01b_DM.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_DM.Text = "Merlin Twin DSI/DALI"
        Me.OfflineMenu_DBI_01b_DM.Visible = False
        '
        'OfflineMenu_DBI_01b_4M
        '
        Me.OfflineMenu_DBI_01b_4M.Name = "OfflineMenu_DBI_01b_4M"
        Me.OfflineMenu_DBI_01b_4M.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_4M.Text = "Merlin Quad"
        Me.OfflineMenu_DBI_01b_4M.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(272, 6)
        Me.ToolStripSeparator3.Visible = False
        '
        'OfflineMenu_DBI_01b_AS
        '
        Me.OfflineMenu_DBI_01b_AS.Name = "OfflineMenu_DBI_01b_AS"
        Me.OfflineMenu_DBI_01b_AS.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_AS.Text = "System Twin 1-10/Relay"
        Me.OfflineMenu_DBI_01b_AS.Visible = False
        '
        'OfflineMenu_DBI_01b_DS
        '
        Me.OfflineMenu_DBI_01b_DS.Name = "OfflineMenu_DBI_01b_DS"
        Me.OfflineMenu_DBI_01b_DS.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_DS.Text = "System Twin DSI/DALI"
        Me.OfflineMenu_DBI_01b_DS.Visible = False
        '
        'OfflineMenu_DBI_01b_4S
        '
        Me.OfflineMenu_DBI_01b_4S.Name = "OfflineMenu_DBI_01b_4S"
        Me.OfflineMenu_DBI_01b_4S.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_4S.Text = "System Quad"
        Me.OfflineMenu_DBI_01b_4S.Visible = False
        '
        'OfflineMenu_DBI_01b_2S
        '
        Me.OfflineMenu_DBI_01b_2S.Name = "OfflineMenu_DBI_01b_2S"
        Me.OfflineMenu_DBI_01b_2S.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_DBI_01b_2S.Text = "System Twin 5KW"
        Me.OfflineMenu_DBI_01b_2S.Visible = False
        '
        'System8ChDSIDALIToolStripMenuItem
        '
        Me.System8ChDSIDALIToolStripMenuItem.Name = "System8ChDSIDALIToolStripMenuItem"
        Me.System8ChDSIDALIToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.System8ChDSIDALIToolStripMenuItem.Text = "System 8Ch DSI/DALI"
        Me.System8ChDSIDALIToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(272, 6)
        Me.ToolStripSeparator4.Visible = False
        '
        'OfflineMenu_UniQuad1Kw
        '
        Me.OfflineMenu_UniQuad1Kw.Name = "OfflineMenu_UniQuad1Kw"
        Me.OfflineMenu_UniQuad1Kw.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniQuad1Kw.Text = "Universal Quad 1KW"
        '
        'OfflineMenu_UniQuad2Kw
        '
        Me.OfflineMenu_UniQuad2Kw.Name = "OfflineMenu_UniQuad2Kw"
        Me.OfflineMenu_UniQuad2Kw.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniQuad2Kw.Text = "Universal Quad 2Kw"
        '
        'OfflineMenu_UniTwin3Kw
        '
        Me.OfflineMenu_UniTwin3Kw.Name = "OfflineMenu_UniTwin3Kw"
        Me.OfflineMenu_UniTwin3Kw.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniTwin3Kw.Text = "Universal Twin 3KW"
        '
        'OfflineMenu_UniQuadDSI
        '
        Me.OfflineMenu_UniQuadDSI.Name = "OfflineMenu_UniQuadDSI"
        Me.OfflineMenu_UniQuadDSI.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniQuadDSI.Text = "Universal Quad DSI/DALI"
        '
        'OfflineMenu_UniTwinDSI
        '
        Me.OfflineMenu_UniTwinDSI.Name = "OfflineMenu_UniTwinDSI"
        Me.OfflineMenu_UniTwinDSI.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniTwinDSI.Text = "Universal Twin DSI/DALI"
        '
        'OfflineMenu_UniQuadRelay
        '
        Me.OfflineMenu_UniQuadRelay.Name = "OfflineMenu_UniQuadRelay"
        Me.OfflineMenu_UniQuadRelay.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniQuadRelay.Text = "Universal Quad 1-10/Relay"
        '
        'OfflineMenu_UniTwinRelay
        '
        Me.OfflineMenu_UniTwinRelay.Name = "OfflineMenu_UniTwinRelay"
        Me.OfflineMenu_UniTwinRelay.Size = New System.Drawing.Size(275, 22)
        Me.OfflineMenu_UniTwinRelay.Text = "Universal Twin 1-10/Relay"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(272, 6)
        '
        'LCMToolStripMenuItem
        '
        Me.LCMToolStripMenuItem.Name = "LCMToolStripMenuItem"
        Me.LCMToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.LCMToolStripMenuItem.Text = "LCM 20-8 Relay"
        Me.LCMToolStripMenuItem.Visible = False
        '
        'LCMD616RelayToolStripMenuItem
        '
        Me.LCMD616RelayToolStripMenuItem.Name = "LCMD616RelayToolStripMenuItem"
        Me.LCMD616RelayToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.LCMD616RelayToolStripMenuItem.Text = "LCMD 16-8 Relay"
        Me.LCMD616RelayToolStripMenuItem.Visible = False
        '
        'LCMC168RelayWithCurtainControlToolStripMenuItem
        '
        Me.LCMC168RelayWithCurtainControlToolStripMenuItem.Name = "LCMC168RelayWithCurtainControlToolStripMenuItem"
        Me.LCMC168RelayWithCurtainControlToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.LCMC168RelayWithCurtainControlToolStripMenuItem.Text = "LCMC 16-8 Relay with Curtain Control"
        '
        'Offline_MiniSwitchSystem
        '
        Me.Offline_MiniSwitchSystem.Name = "Offline_MiniSwitchSystem"
        Me.Offline_MiniSwitchSystem.Size = New System.Drawing.Size(275, 22)
        Me.Offline_MiniSwitchSystem.Text = "Mini Switch System"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(272, 6)
        '
        'PSUGatewayToolStripMenuItem
        '
        Me.PSUGatewayToolStripMenuItem.Name = "PSUGatewayToolStripMenuItem"
        Me.PSUGatewayToolStripMenuItem.Size = New System.Drawing.Size(275, 22)
        Me.PSUGatewayToolStripMenuItem.Text = "Micro Gateway"
        '
        'WebPagesToolStripMenuItem
        '
        Me.WebPagesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZendarexToolStripMenuItem, Me.ObvavanToolStripMenuItem})
        Me.WebPagesToolStripMenuItem.Name = "WebPagesToolStripMenuItem"
        Me.WebPagesToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.WebPagesToolStripMenuItem.Text = "Web Pages"
        '
        'ZendarexToolStripMenuItem
        '
        Me.ZendarexToolStripMenuItem.Name = "ZendarexToolStripMenuItem"
        Me.ZendarexToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ZendarexToolStripMenuItem.Text = "Zendarex"
        '
        'ObvavanToolStripMenuItem
        '
        Me.ObvavanToolStripMenuItem.Name = "ObvavanToolStripMenuItem"
        Me.ObvavanToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ObvavanToolStripMenuItem.Text = "Obvavan"
        '
        'FileToolStripMenuItem2
        '
        Me.FileToolStripMenuItem2.Name = "FileToolStripMenuItem2"
        Me.FileToolStripMenuItem2.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem2.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FileToolStripMenuItem3
        '
        Me.FileToolStripMenuItem3.Name = "FileToolStripMenuItem3"
        Me.FileToolStripMenuItem3.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem3.Text = "File"
        '
        'ComPort
        '
        Me.ComPort.PortName = "COM4"
        '
        'cmdConnect
        '
        Me.cmdConnect.Enabled = False
        Me.cmdConnect.Location = New System.Drawing.Point(12, 34)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.Size = New System.Drawing.Size(75, 50)
        Me.cmdConnect.TabIndex = 1
        Me.cmdConnect.Text = "Connect to Module"
        Me.cmdConnect.UseVisualStyleBackColor = True
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblDeviceConnected, Me.lblDeviceType, Me.lblDeviceVersion, Me.lbSoftwareVersion})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 518)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1006, 22)
        Me.StatusStrip.TabIndex = 3
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'lblDeviceConnected
        '
        Me.lblDeviceConnected.AutoSize = False
        Me.lblDeviceConnected.BackColor = System.Drawing.Color.Transparent
        Me.lblDeviceConnected.Name = "lblDeviceConnected"
        Me.lblDeviceConnected.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.lblDeviceConnected.Size = New System.Drawing.Size(100, 17)
        Me.lblDeviceConnected.Text = "Not Connected"
        Me.lblDeviceConnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDeviceType
        '
        Me.lblDeviceType.AutoSize = False
        Me.lblDeviceType.BackColor = System.Drawing.Color.Transparent
        Me.lblDeviceType.Name = "lblDeviceType"
        Me.lblDeviceType.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.lblDeviceType.Size = New System.Drawing.Size(250, 17)
        Me.lblDeviceType.Text = "Device Type: None"
        Me.lblDeviceType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDeviceVersion
        '
        Me.lblDeviceVersion.AutoSize = False
        Me.lblDeviceVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblDeviceVersion.Name = "lblDeviceVersion"
        Me.lblDeviceVersion.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.lblDeviceVersion.Size = New System.Drawing.Size(150, 17)
        Me.lblDeviceVersion.Text = "Version: None"
        Me.lblDeviceVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbSoftwareVersion
        '
        Me.lbSoftwareVersion.AutoSize = False
        Me.lbSoftwareVersion.BackColor = System.Drawing.Color.Transparent
        Me.lbSoftwareVersion.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbSoftwareVersion.Name = "lbSoftwareVersion"
        Me.lbSoftwareVersion.Size = New System.Drawing.Size(81, 17)
        Me.lbSoftwareVersion.Text = "Version 1.0.0.4"
        Me.lbSoftwareVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdWrite
        '
        Me.cmdWrite.Enabled = False
        Me.cmdWrite.Location = New System.Drawing.Point(112, 34)
        Me.cmdWrite.Name = "cmdWrite"
        Me.cmdWrite.Size = New System.Drawing.Size(75, 50)
        Me.cmdWrite.TabIndex = 4
        Me.cmdWrite.Text = "Write settings to Module"
        Me.cmdWrite.UseVisualStyleBackColor = True
        Me.cmdWrite.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "QS Config files|*.QSC"
        Me.OpenFileDialog1.Title = "Zendarex Systems Ltd."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "QSC"
        Me.SaveFileDialog1.Filter = "QS Config files|*.QSC"
        Me.SaveFileDialog1.Title = "Zendarex Systems Ltd."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(343, 61)
        Me.ProgressBar1.MarqueeAnimationSpeed = 200
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(503, 23)
        Me.ProgressBar1.TabIndex = 7
        Me.ProgressBar1.Value = 100
        Me.ProgressBar1.Visible = False
        '
        'lblProgressLabel
        '
        Me.lblProgressLabel.Location = New System.Drawing.Point(394, 34)
        Me.lblProgressLabel.Name = "lblProgressLabel"
        Me.lblProgressLabel.Size = New System.Drawing.Size(400, 15)
        Me.lblProgressLabel.TabIndex = 8
        Me.lblProgressLabel.Text = "Progress bar information label"
        Me.lblProgressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblProgressLabel.Visible = False
        '
        'cmdNextUnit
        '
        Me.cmdNextUnit.Location = New System.Drawing.Point(212, 34)
        Me.cmdNextUnit.Name = "cmdNextUnit"
        Me.cmdNextUnit.Size = New System.Drawing.Size(75, 50)
        Me.cmdNextUnit.TabIndex = 10
        Me.cmdNextUnit.Text = "Setup Next Module"
        Me.cmdNextUnit.UseVisualStyleBackColor = True
        Me.cmdNextUnit.Visible = False
        '
        'cmdFindInterface
        '
        Me.cmdFindInterface.Location = New System.Drawing.Point(343, 34)
        Me.cmdFindInterface.Name = "cmdFindInterface"
        Me.cmdFindInterface.Size = New System.Drawing.Size(170, 50)
        Me.cmdFindInterface.TabIndex = 14
        Me.cmdFindInterface.Text = "Connect to QS USB Interface"
        Me.cmdFindInterface.UseVisualStyleBackColor = True
        '
        'cmdConnectToPlate
        '
        Me.cmdConnectToPlate.Enabled = False
        Me.cmdConnectToPlate.Location = New System.Drawing.Point(919, 34)
        Me.cmdConnectToPlate.Name = "cmdConnectToPlate"
        Me.cmdConnectToPlate.Size = New System.Drawing.Size(75, 50)
        Me.cmdConnectToPlate.TabIndex = 16
        Me.cmdConnectToPlate.Text = "Connect To Plate"
        Me.cmdConnectToPlate.UseVisualStyleBackColor = True
        '
        'cmdStart
        '
        Me.cmdStart.Location = New System.Drawing.Point(435, 386)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(149, 35)
        Me.cmdStart.TabIndex = 22
        Me.cmdStart.Text = "START"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'picOpen
        '
        Me.picOpen.Image = My.Resources.Resources.MisaNor_OpenShot
        Me.picOpen.Location = New System.Drawing.Point(0, 0)
        Me.picOpen.Name = "picOpen"
        Me.picOpen.Size = New System.Drawing.Size(1014, 519)
        Me.picOpen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picOpen.TabIndex = 21
        Me.picOpen.TabStop = False
        '
        'MisaNor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1006, 540)
        Me.Controls.Add(Me.cmdWrite)
        Me.Controls.Add(Me.cmdConnectToPlate)
        Me.Controls.Add(Me.cmdFindInterface)
        Me.Controls.Add(Me.cmdNextUnit)
        Me.Controls.Add(Me.lblProgressLabel)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.cmdConnect)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.picOpen)
        Me.DoubleBuffered = True
        Me.MaximumSize = New System.Drawing.Size(1022, 578)
        Me.MinimumSize = New System.Drawing.Size(1022, 578)
        Me.Name = "MisaNor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zendarex Systems Ltd.   "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.picOpen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComPort As System.IO.Ports.SerialPort
    Friend WithEvents cmdConnect As System.Windows.Forms.Button
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lblDeviceConnected As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDeviceType As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDeviceVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ComPortSetupButton As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdWrite As System.Windows.Forms.Button
    Friend WithEvents Menu_SaveToFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_LoadFromFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OfflineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LCMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DBI02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbSoftwareVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OfflineMenu_DBI_01b_AM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_DBI_01b_DM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_DBI_01b_4M As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OfflineMenu_DBI_01b_AS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_DBI_01b_DS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_DBI_01b_4S As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ResetFactoryDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LCMD616RelayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdNextUnit As System.Windows.Forms.Button
    Friend WithEvents ReadQS200OutputBusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_DBI_01b_2S As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Offline_MiniSwitchSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdFindInterface As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OfflineMenu_UniQuad1Kw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_UniTwin3Kw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_UniQuad2Kw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_UniQuadDSI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_UniTwinDSI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_UniQuadRelay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfflineMenu_UniTwinRelay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdConnectToPlate As System.Windows.Forms.Button
    Friend WithEvents LCMC168RelayWithCurtainControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents System8ChDSIDALIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picOpen As System.Windows.Forms.PictureBox
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents WebPagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZendarexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObvavanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PSUGatewayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
