Partial Class ControlPannel_03_01
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tcSetup = New System.Windows.Forms.TabControl
        Me.tpRelaySettings = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ControlPlate_RelaySetup8 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup7 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup6 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup5 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup4 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup3 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup2 = New ControlPlate_RelaySetup
        Me.ControlPlate_RelaySetup1 = New ControlPlate_RelaySetup
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tpBaclPlateSettings = New System.Windows.Forms.TabPage
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.hsbCP8Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP8Back = New System.Windows.Forms.HScrollBar
        Me.lbCP8Main = New System.Windows.Forms.Label
        Me.lbCP8Back = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.hsbCP7Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP7Back = New System.Windows.Forms.HScrollBar
        Me.lbCP7Main = New System.Windows.Forms.Label
        Me.lbCP7Back = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.hsbCP6Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP6Back = New System.Windows.Forms.HScrollBar
        Me.lbCP6Main = New System.Windows.Forms.Label
        Me.lbCP6Back = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.hsbCP5Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP5Back = New System.Windows.Forms.HScrollBar
        Me.lbCP5Main = New System.Windows.Forms.Label
        Me.lbCP5Back = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.hsbCP4Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP4Back = New System.Windows.Forms.HScrollBar
        Me.lbCP4Main = New System.Windows.Forms.Label
        Me.lbCP4Back = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.hsbCP3Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP3Back = New System.Windows.Forms.HScrollBar
        Me.lbCP3Main = New System.Windows.Forms.Label
        Me.lbCP3Back = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.hsbCP2Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP2Back = New System.Windows.Forms.HScrollBar
        Me.lbCP2Main = New System.Windows.Forms.Label
        Me.lbCP2Back = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.hsbCP1Main = New System.Windows.Forms.HScrollBar
        Me.hsbCP1Back = New System.Windows.Forms.HScrollBar
        Me.lbCP1Main = New System.Windows.Forms.Label
        Me.lbCP1Back = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbControlPlateName = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.tpAux = New System.Windows.Forms.TabPage
        Me.Label66 = New System.Windows.Forms.Label
        Me.Aux2_NO = New System.Windows.Forms.CheckBox
        Me.Aux2_NC = New System.Windows.Forms.CheckBox
        Me.Aux1_NO = New System.Windows.Forms.CheckBox
        Me.Aux1_NC = New System.Windows.Forms.CheckBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Aux2_On = New System.Windows.Forms.CheckBox
        Me.Aux2_Off = New System.Windows.Forms.CheckBox
        Me.Aux2_Tog = New System.Windows.Forms.CheckBox
        Me.Aux2_Fol = New System.Windows.Forms.CheckBox
        Me.Aux2_R6 = New System.Windows.Forms.CheckBox
        Me.Aux2_R5 = New System.Windows.Forms.CheckBox
        Me.Aux2_R8 = New System.Windows.Forms.CheckBox
        Me.Aux2_R7 = New System.Windows.Forms.CheckBox
        Me.Aux2_R2 = New System.Windows.Forms.CheckBox
        Me.Aux2_R1 = New System.Windows.Forms.CheckBox
        Me.Aux2_R4 = New System.Windows.Forms.CheckBox
        Me.Aux2_R3 = New System.Windows.Forms.CheckBox
        Me.Aux1_Master = New System.Windows.Forms.CheckBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Aux1_On = New System.Windows.Forms.CheckBox
        Me.Aux1_Off = New System.Windows.Forms.CheckBox
        Me.Aux1_Tog = New System.Windows.Forms.CheckBox
        Me.Aux1_Fol = New System.Windows.Forms.CheckBox
        Me.Aux1_R6 = New System.Windows.Forms.CheckBox
        Me.Aux1_R5 = New System.Windows.Forms.CheckBox
        Me.Aux1_R8 = New System.Windows.Forms.CheckBox
        Me.Aux1_R7 = New System.Windows.Forms.CheckBox
        Me.Aux1_R2 = New System.Windows.Forms.CheckBox
        Me.Aux1_R1 = New System.Windows.Forms.CheckBox
        Me.Aux1_R4 = New System.Windows.Forms.CheckBox
        Me.Aux1_R3 = New System.Windows.Forms.CheckBox
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.tcSetup.SuspendLayout()
        Me.tpRelaySettings.SuspendLayout()
        Me.tpBaclPlateSettings.SuspendLayout()
        Me.tpAux.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcSetup
        '
        Me.tcSetup.Controls.Add(Me.tpRelaySettings)
        Me.tcSetup.Controls.Add(Me.tpBaclPlateSettings)
        Me.tcSetup.Controls.Add(Me.tpAux)
        Me.tcSetup.Location = New System.Drawing.Point(1, 1)
        Me.tcSetup.Name = "tcSetup"
        Me.tcSetup.SelectedIndex = 0
        Me.tcSetup.Size = New System.Drawing.Size(980, 412)
        Me.tcSetup.TabIndex = 0
        '
        'tpRelaySettings
        '
        Me.tpRelaySettings.BackColor = System.Drawing.Color.Silver
        Me.tpRelaySettings.Controls.Add(Me.Panel4)
        Me.tpRelaySettings.Controls.Add(Me.Panel3)
        Me.tpRelaySettings.Controls.Add(Me.Panel2)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup8)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup7)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup6)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup5)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup4)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup3)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup2)
        Me.tpRelaySettings.Controls.Add(Me.ControlPlate_RelaySetup1)
        Me.tpRelaySettings.Controls.Add(Me.Panel1)
        Me.tpRelaySettings.Location = New System.Drawing.Point(4, 22)
        Me.tpRelaySettings.Name = "tpRelaySettings"
        Me.tpRelaySettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRelaySettings.Size = New System.Drawing.Size(972, 386)
        Me.tpRelaySettings.TabIndex = 0
        Me.tpRelaySettings.Text = "Relay Settings"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(2, 257)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(968, 1)
        Me.Panel4.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(2, 128)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(968, 1)
        Me.Panel3.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(648, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 382)
        Me.Panel2.TabIndex = 10
        '
        'ControlPlate_RelaySetup8
        '
        Me.ControlPlate_RelaySetup8.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup8.Location = New System.Drawing.Point(665, 129)
        Me.ControlPlate_RelaySetup8.Name = "ControlPlate_RelaySetup8"
        Me.ControlPlate_RelaySetup8.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup8.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup8.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup8.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup8.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup8.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup8.TabIndex = 20
        Me.ControlPlate_RelaySetup8.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup8.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup8.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup8.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup7
        '
        Me.ControlPlate_RelaySetup7.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup7.Location = New System.Drawing.Point(665, 1)
        Me.ControlPlate_RelaySetup7.Name = "ControlPlate_RelaySetup7"
        Me.ControlPlate_RelaySetup7.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup7.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup7.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup7.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup7.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup7.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup7.TabIndex = 19
        Me.ControlPlate_RelaySetup7.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup7.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup7.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup7.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup6
        '
        Me.ControlPlate_RelaySetup6.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup6.Location = New System.Drawing.Point(344, 257)
        Me.ControlPlate_RelaySetup6.Name = "ControlPlate_RelaySetup6"
        Me.ControlPlate_RelaySetup6.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup6.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup6.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup6.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup6.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup6.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup6.TabIndex = 18
        Me.ControlPlate_RelaySetup6.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup6.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup6.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup6.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup5
        '
        Me.ControlPlate_RelaySetup5.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup5.Location = New System.Drawing.Point(344, 129)
        Me.ControlPlate_RelaySetup5.Name = "ControlPlate_RelaySetup5"
        Me.ControlPlate_RelaySetup5.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup5.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup5.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup5.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup5.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup5.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup5.TabIndex = 17
        Me.ControlPlate_RelaySetup5.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup5.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup5.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup5.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup4
        '
        Me.ControlPlate_RelaySetup4.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup4.Location = New System.Drawing.Point(344, 1)
        Me.ControlPlate_RelaySetup4.Name = "ControlPlate_RelaySetup4"
        Me.ControlPlate_RelaySetup4.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup4.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup4.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup4.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup4.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup4.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup4.TabIndex = 16
        Me.ControlPlate_RelaySetup4.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup4.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup4.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup4.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup3
        '
        Me.ControlPlate_RelaySetup3.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup3.Location = New System.Drawing.Point(20, 257)
        Me.ControlPlate_RelaySetup3.Name = "ControlPlate_RelaySetup3"
        Me.ControlPlate_RelaySetup3.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup3.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup3.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup3.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup3.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup3.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup3.TabIndex = 15
        Me.ControlPlate_RelaySetup3.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup3.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup3.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup3.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup2
        '
        Me.ControlPlate_RelaySetup2.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup2.Location = New System.Drawing.Point(20, 129)
        Me.ControlPlate_RelaySetup2.Name = "ControlPlate_RelaySetup2"
        Me.ControlPlate_RelaySetup2.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup2.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup2.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup2.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup2.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup2.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup2.TabIndex = 14
        Me.ControlPlate_RelaySetup2.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup2.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup2.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup2.Type_Button4 = "10"
        '
        'ControlPlate_RelaySetup1
        '
        Me.ControlPlate_RelaySetup1.BackColor = System.Drawing.Color.Silver
        Me.ControlPlate_RelaySetup1.Location = New System.Drawing.Point(20, 1)
        Me.ControlPlate_RelaySetup1.Name = "ControlPlate_RelaySetup1"
        Me.ControlPlate_RelaySetup1.PlateName = "Control Plate X"
        Me.ControlPlate_RelaySetup1.Relays_Button1 = "00"
        Me.ControlPlate_RelaySetup1.Relays_Button2 = "00"
        Me.ControlPlate_RelaySetup1.Relays_Button3 = "00"
        Me.ControlPlate_RelaySetup1.Relays_Button4 = "00"
        Me.ControlPlate_RelaySetup1.Size = New System.Drawing.Size(286, 128)
        Me.ControlPlate_RelaySetup1.TabIndex = 13
        Me.ControlPlate_RelaySetup1.Type_Button1 = "10"
        Me.ControlPlate_RelaySetup1.Type_Button2 = "10"
        Me.ControlPlate_RelaySetup1.Type_Button3 = "10"
        Me.ControlPlate_RelaySetup1.Type_Button4 = "10"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(324, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1, 382)
        Me.Panel1.TabIndex = 9
        '
        'tpBaclPlateSettings
        '
        Me.tpBaclPlateSettings.BackColor = System.Drawing.Color.Silver
        Me.tpBaclPlateSettings.Controls.Add(Me.Label49)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label48)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label43)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label42)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label17)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label16)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label11)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label10)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label70)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label71)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP8Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP8Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP8Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP8Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label74)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label75)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label64)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label65)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP7Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP7Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP7Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP7Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label68)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label69)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label58)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label59)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP6Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP6Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP6Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP6Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label62)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label63)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label52)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label53)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP5Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP5Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP5Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP5Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label56)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label57)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label46)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label47)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP4Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP4Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP4Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP4Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label50)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label51)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label40)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label41)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP3Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP3Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP3Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP3Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label44)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label45)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label14)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label15)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP2Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP2Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP2Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP2Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label18)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label19)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label13)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label12)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP1Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.hsbCP1Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP1Main)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbCP1Back)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label9)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label1)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label8)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label7)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label6)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label5)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label4)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label3)
        Me.tpBaclPlateSettings.Controls.Add(Me.Label2)
        Me.tpBaclPlateSettings.Controls.Add(Me.lbControlPlateName)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel10)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel9)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel8)
        Me.tpBaclPlateSettings.Controls.Add(Me.Panel5)
        Me.tpBaclPlateSettings.Location = New System.Drawing.Point(4, 22)
        Me.tpBaclPlateSettings.Name = "tpBaclPlateSettings"
        Me.tpBaclPlateSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBaclPlateSettings.Size = New System.Drawing.Size(972, 386)
        Me.tpBaclPlateSettings.TabIndex = 1
        Me.tpBaclPlateSettings.Text = "Plate Settings"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(737, 258)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(145, 13)
        Me.Label49.TabIndex = 183
        Me.Label49.Text = "Plate LED brightness settings"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(493, 258)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(145, 13)
        Me.Label48.TabIndex = 182
        Me.Label48.Text = "Plate LED brightness settings"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(251, 258)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(145, 13)
        Me.Label43.TabIndex = 181
        Me.Label43.Text = "Plate LED brightness settings"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 258)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(145, 13)
        Me.Label42.TabIndex = 180
        Me.Label42.Text = "Plate LED brightness settings"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(737, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 13)
        Me.Label17.TabIndex = 179
        Me.Label17.Text = "Plate LED brightness settings"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(493, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(145, 13)
        Me.Label16.TabIndex = 178
        Me.Label16.Text = "Plate LED brightness settings"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(251, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 13)
        Me.Label11.TabIndex = 177
        Me.Label11.Text = "Plate LED brightness settings"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(145, 13)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "Plate LED brightness settings"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(933, 307)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(27, 13)
        Me.Label70.TabIndex = 175
        Me.Label70.Text = "Max"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(791, 307)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 13)
        Me.Label71.TabIndex = 174
        Me.Label71.Text = "Min"
        '
        'hsbCP8Main
        '
        Me.hsbCP8Main.LargeChange = 1
        Me.hsbCP8Main.Location = New System.Drawing.Point(791, 327)
        Me.hsbCP8Main.Maximum = 15
        Me.hsbCP8Main.Name = "hsbCP8Main"
        Me.hsbCP8Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP8Main.TabIndex = 173
        '
        'hsbCP8Back
        '
        Me.hsbCP8Back.LargeChange = 1
        Me.hsbCP8Back.Location = New System.Drawing.Point(791, 283)
        Me.hsbCP8Back.Maximum = 15
        Me.hsbCP8Back.Name = "hsbCP8Back"
        Me.hsbCP8Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP8Back.TabIndex = 172
        '
        'lbCP8Main
        '
        Me.lbCP8Main.AutoSize = True
        Me.lbCP8Main.Location = New System.Drawing.Point(752, 341)
        Me.lbCP8Main.Name = "lbCP8Main"
        Me.lbCP8Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP8Main.TabIndex = 171
        Me.lbCP8Main.Text = "0"
        '
        'lbCP8Back
        '
        Me.lbCP8Back.AutoSize = True
        Me.lbCP8Back.Location = New System.Drawing.Point(752, 300)
        Me.lbCP8Back.Name = "lbCP8Back"
        Me.lbCP8Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP8Back.TabIndex = 170
        Me.lbCP8Back.Text = "0"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(737, 328)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(49, 13)
        Me.Label74.TabIndex = 169
        Me.Label74.Text = "Mainlight"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(737, 287)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(51, 13)
        Me.Label75.TabIndex = 168
        Me.Label75.Text = "Backlight"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(933, 104)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(27, 13)
        Me.Label64.TabIndex = 167
        Me.Label64.Text = "Max"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(791, 104)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 13)
        Me.Label65.TabIndex = 166
        Me.Label65.Text = "Min"
        '
        'hsbCP7Main
        '
        Me.hsbCP7Main.LargeChange = 1
        Me.hsbCP7Main.Location = New System.Drawing.Point(791, 124)
        Me.hsbCP7Main.Maximum = 15
        Me.hsbCP7Main.Name = "hsbCP7Main"
        Me.hsbCP7Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP7Main.TabIndex = 165
        '
        'hsbCP7Back
        '
        Me.hsbCP7Back.LargeChange = 1
        Me.hsbCP7Back.Location = New System.Drawing.Point(791, 80)
        Me.hsbCP7Back.Maximum = 15
        Me.hsbCP7Back.Name = "hsbCP7Back"
        Me.hsbCP7Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP7Back.TabIndex = 164
        '
        'lbCP7Main
        '
        Me.lbCP7Main.AutoSize = True
        Me.lbCP7Main.Location = New System.Drawing.Point(752, 138)
        Me.lbCP7Main.Name = "lbCP7Main"
        Me.lbCP7Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP7Main.TabIndex = 163
        Me.lbCP7Main.Text = "0"
        '
        'lbCP7Back
        '
        Me.lbCP7Back.AutoSize = True
        Me.lbCP7Back.Location = New System.Drawing.Point(752, 97)
        Me.lbCP7Back.Name = "lbCP7Back"
        Me.lbCP7Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP7Back.TabIndex = 162
        Me.lbCP7Back.Text = "0"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(737, 125)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 13)
        Me.Label68.TabIndex = 161
        Me.Label68.Text = "Mainlight"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(737, 84)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(51, 13)
        Me.Label69.TabIndex = 160
        Me.Label69.Text = "Backlight"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(689, 307)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 13)
        Me.Label58.TabIndex = 159
        Me.Label58.Text = "Max"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(547, 307)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 13)
        Me.Label59.TabIndex = 158
        Me.Label59.Text = "Min"
        '
        'hsbCP6Main
        '
        Me.hsbCP6Main.LargeChange = 1
        Me.hsbCP6Main.Location = New System.Drawing.Point(547, 327)
        Me.hsbCP6Main.Maximum = 15
        Me.hsbCP6Main.Name = "hsbCP6Main"
        Me.hsbCP6Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP6Main.TabIndex = 157
        '
        'hsbCP6Back
        '
        Me.hsbCP6Back.LargeChange = 1
        Me.hsbCP6Back.Location = New System.Drawing.Point(547, 283)
        Me.hsbCP6Back.Maximum = 15
        Me.hsbCP6Back.Name = "hsbCP6Back"
        Me.hsbCP6Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP6Back.TabIndex = 156
        '
        'lbCP6Main
        '
        Me.lbCP6Main.AutoSize = True
        Me.lbCP6Main.Location = New System.Drawing.Point(508, 341)
        Me.lbCP6Main.Name = "lbCP6Main"
        Me.lbCP6Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP6Main.TabIndex = 155
        Me.lbCP6Main.Text = "0"
        '
        'lbCP6Back
        '
        Me.lbCP6Back.AutoSize = True
        Me.lbCP6Back.Location = New System.Drawing.Point(508, 300)
        Me.lbCP6Back.Name = "lbCP6Back"
        Me.lbCP6Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP6Back.TabIndex = 154
        Me.lbCP6Back.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(493, 328)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(49, 13)
        Me.Label62.TabIndex = 153
        Me.Label62.Text = "Mainlight"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(493, 287)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(51, 13)
        Me.Label63.TabIndex = 152
        Me.Label63.Text = "Backlight"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(689, 104)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 13)
        Me.Label52.TabIndex = 151
        Me.Label52.Text = "Max"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(547, 104)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 13)
        Me.Label53.TabIndex = 150
        Me.Label53.Text = "Min"
        '
        'hsbCP5Main
        '
        Me.hsbCP5Main.LargeChange = 1
        Me.hsbCP5Main.Location = New System.Drawing.Point(547, 124)
        Me.hsbCP5Main.Maximum = 15
        Me.hsbCP5Main.Name = "hsbCP5Main"
        Me.hsbCP5Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP5Main.TabIndex = 149
        '
        'hsbCP5Back
        '
        Me.hsbCP5Back.LargeChange = 1
        Me.hsbCP5Back.Location = New System.Drawing.Point(547, 80)
        Me.hsbCP5Back.Maximum = 15
        Me.hsbCP5Back.Name = "hsbCP5Back"
        Me.hsbCP5Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP5Back.TabIndex = 148
        '
        'lbCP5Main
        '
        Me.lbCP5Main.AutoSize = True
        Me.lbCP5Main.Location = New System.Drawing.Point(508, 138)
        Me.lbCP5Main.Name = "lbCP5Main"
        Me.lbCP5Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP5Main.TabIndex = 147
        Me.lbCP5Main.Text = "0"
        '
        'lbCP5Back
        '
        Me.lbCP5Back.AutoSize = True
        Me.lbCP5Back.Location = New System.Drawing.Point(508, 97)
        Me.lbCP5Back.Name = "lbCP5Back"
        Me.lbCP5Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP5Back.TabIndex = 146
        Me.lbCP5Back.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(493, 125)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(49, 13)
        Me.Label56.TabIndex = 145
        Me.Label56.Text = "Mainlight"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(493, 84)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(51, 13)
        Me.Label57.TabIndex = 144
        Me.Label57.Text = "Backlight"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(447, 307)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 13)
        Me.Label46.TabIndex = 143
        Me.Label46.Text = "Max"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(305, 307)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 13)
        Me.Label47.TabIndex = 142
        Me.Label47.Text = "Min"
        '
        'hsbCP4Main
        '
        Me.hsbCP4Main.LargeChange = 1
        Me.hsbCP4Main.Location = New System.Drawing.Point(305, 327)
        Me.hsbCP4Main.Maximum = 15
        Me.hsbCP4Main.Name = "hsbCP4Main"
        Me.hsbCP4Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP4Main.TabIndex = 141
        '
        'hsbCP4Back
        '
        Me.hsbCP4Back.LargeChange = 1
        Me.hsbCP4Back.Location = New System.Drawing.Point(305, 283)
        Me.hsbCP4Back.Maximum = 15
        Me.hsbCP4Back.Name = "hsbCP4Back"
        Me.hsbCP4Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP4Back.TabIndex = 140
        '
        'lbCP4Main
        '
        Me.lbCP4Main.AutoSize = True
        Me.lbCP4Main.Location = New System.Drawing.Point(266, 341)
        Me.lbCP4Main.Name = "lbCP4Main"
        Me.lbCP4Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP4Main.TabIndex = 139
        Me.lbCP4Main.Text = "0"
        '
        'lbCP4Back
        '
        Me.lbCP4Back.AutoSize = True
        Me.lbCP4Back.Location = New System.Drawing.Point(266, 300)
        Me.lbCP4Back.Name = "lbCP4Back"
        Me.lbCP4Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP4Back.TabIndex = 138
        Me.lbCP4Back.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(251, 328)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(49, 13)
        Me.Label50.TabIndex = 137
        Me.Label50.Text = "Mainlight"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(251, 287)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(51, 13)
        Me.Label51.TabIndex = 136
        Me.Label51.Text = "Backlight"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(447, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 13)
        Me.Label40.TabIndex = 135
        Me.Label40.Text = "Max"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(305, 104)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 13)
        Me.Label41.TabIndex = 134
        Me.Label41.Text = "Min"
        '
        'hsbCP3Main
        '
        Me.hsbCP3Main.LargeChange = 1
        Me.hsbCP3Main.Location = New System.Drawing.Point(305, 124)
        Me.hsbCP3Main.Maximum = 15
        Me.hsbCP3Main.Name = "hsbCP3Main"
        Me.hsbCP3Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP3Main.TabIndex = 133
        '
        'hsbCP3Back
        '
        Me.hsbCP3Back.LargeChange = 1
        Me.hsbCP3Back.Location = New System.Drawing.Point(305, 80)
        Me.hsbCP3Back.Maximum = 15
        Me.hsbCP3Back.Name = "hsbCP3Back"
        Me.hsbCP3Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP3Back.TabIndex = 132
        '
        'lbCP3Main
        '
        Me.lbCP3Main.AutoSize = True
        Me.lbCP3Main.Location = New System.Drawing.Point(266, 138)
        Me.lbCP3Main.Name = "lbCP3Main"
        Me.lbCP3Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP3Main.TabIndex = 131
        Me.lbCP3Main.Text = "0"
        '
        'lbCP3Back
        '
        Me.lbCP3Back.AutoSize = True
        Me.lbCP3Back.Location = New System.Drawing.Point(266, 97)
        Me.lbCP3Back.Name = "lbCP3Back"
        Me.lbCP3Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP3Back.TabIndex = 130
        Me.lbCP3Back.Text = "0"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(251, 125)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 13)
        Me.Label44.TabIndex = 129
        Me.Label44.Text = "Mainlight"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(251, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 13)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "Backlight"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(204, 307)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 127
        Me.Label14.Text = "Max"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(62, 307)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 126
        Me.Label15.Text = "Min"
        '
        'hsbCP2Main
        '
        Me.hsbCP2Main.LargeChange = 1
        Me.hsbCP2Main.Location = New System.Drawing.Point(62, 327)
        Me.hsbCP2Main.Maximum = 15
        Me.hsbCP2Main.Name = "hsbCP2Main"
        Me.hsbCP2Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP2Main.TabIndex = 125
        '
        'hsbCP2Back
        '
        Me.hsbCP2Back.LargeChange = 1
        Me.hsbCP2Back.Location = New System.Drawing.Point(62, 283)
        Me.hsbCP2Back.Maximum = 15
        Me.hsbCP2Back.Name = "hsbCP2Back"
        Me.hsbCP2Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP2Back.TabIndex = 124
        '
        'lbCP2Main
        '
        Me.lbCP2Main.AutoSize = True
        Me.lbCP2Main.Location = New System.Drawing.Point(23, 341)
        Me.lbCP2Main.Name = "lbCP2Main"
        Me.lbCP2Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP2Main.TabIndex = 123
        Me.lbCP2Main.Text = "0"
        '
        'lbCP2Back
        '
        Me.lbCP2Back.AutoSize = True
        Me.lbCP2Back.Location = New System.Drawing.Point(23, 300)
        Me.lbCP2Back.Name = "lbCP2Back"
        Me.lbCP2Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP2Back.TabIndex = 122
        Me.lbCP2Back.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 328)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 13)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "Mainlight"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 287)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 13)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Backlight"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(204, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 119
        Me.Label13.Text = "Max"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(62, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 118
        Me.Label12.Text = "Min"
        '
        'hsbCP1Main
        '
        Me.hsbCP1Main.LargeChange = 1
        Me.hsbCP1Main.Location = New System.Drawing.Point(62, 124)
        Me.hsbCP1Main.Maximum = 15
        Me.hsbCP1Main.Name = "hsbCP1Main"
        Me.hsbCP1Main.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP1Main.TabIndex = 117
        '
        'hsbCP1Back
        '
        Me.hsbCP1Back.LargeChange = 1
        Me.hsbCP1Back.Location = New System.Drawing.Point(62, 80)
        Me.hsbCP1Back.Maximum = 15
        Me.hsbCP1Back.Name = "hsbCP1Back"
        Me.hsbCP1Back.Size = New System.Drawing.Size(169, 15)
        Me.hsbCP1Back.TabIndex = 116
        '
        'lbCP1Main
        '
        Me.lbCP1Main.AutoSize = True
        Me.lbCP1Main.Location = New System.Drawing.Point(23, 138)
        Me.lbCP1Main.Name = "lbCP1Main"
        Me.lbCP1Main.Size = New System.Drawing.Size(13, 13)
        Me.lbCP1Main.TabIndex = 115
        Me.lbCP1Main.Text = "0"
        '
        'lbCP1Back
        '
        Me.lbCP1Back.AutoSize = True
        Me.lbCP1Back.Location = New System.Drawing.Point(23, 97)
        Me.lbCP1Back.Name = "lbCP1Back"
        Me.lbCP1Back.Size = New System.Drawing.Size(13, 13)
        Me.lbCP1Back.TabIndex = 114
        Me.lbCP1Back.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "Mainlight"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "Backlight"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(752, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 20)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Control Plate 8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(505, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 20)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "Control Plate 6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(266, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 20)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "Control Plate 4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 20)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Control Plate 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(752, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 20)
        Me.Label4.TabIndex = 107
        Me.Label4.Text = "Control Plate 7"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(505, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 20)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Control Plate 5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(266, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 20)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Control Plate 3"
        '
        'lbControlPlateName
        '
        Me.lbControlPlateName.AutoSize = True
        Me.lbControlPlateName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbControlPlateName.Location = New System.Drawing.Point(22, 15)
        Me.lbControlPlateName.Name = "lbControlPlateName"
        Me.lbControlPlateName.Size = New System.Drawing.Size(113, 20)
        Me.lbControlPlateName.TabIndex = 104
        Me.lbControlPlateName.Text = "Control Plate 1"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(729, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 382)
        Me.Panel10.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(486, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 382)
        Me.Panel9.TabIndex = 3
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(243, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 382)
        Me.Panel8.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(2, 193)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(968, 1)
        Me.Panel5.TabIndex = 0
        '
        'tpAux
        '
        Me.tpAux.BackColor = System.Drawing.Color.Silver
        Me.tpAux.Controls.Add(Me.Label66)
        Me.tpAux.Controls.Add(Me.Aux2_NO)
        Me.tpAux.Controls.Add(Me.Aux2_NC)
        Me.tpAux.Controls.Add(Me.Aux1_NO)
        Me.tpAux.Controls.Add(Me.Aux1_NC)
        Me.tpAux.Controls.Add(Me.Label61)
        Me.tpAux.Controls.Add(Me.Aux2_On)
        Me.tpAux.Controls.Add(Me.Aux2_Off)
        Me.tpAux.Controls.Add(Me.Aux2_Tog)
        Me.tpAux.Controls.Add(Me.Aux2_Fol)
        Me.tpAux.Controls.Add(Me.Aux2_R6)
        Me.tpAux.Controls.Add(Me.Aux2_R5)
        Me.tpAux.Controls.Add(Me.Aux2_R8)
        Me.tpAux.Controls.Add(Me.Aux2_R7)
        Me.tpAux.Controls.Add(Me.Aux2_R2)
        Me.tpAux.Controls.Add(Me.Aux2_R1)
        Me.tpAux.Controls.Add(Me.Aux2_R4)
        Me.tpAux.Controls.Add(Me.Aux2_R3)
        Me.tpAux.Controls.Add(Me.Aux1_Master)
        Me.tpAux.Controls.Add(Me.Label54)
        Me.tpAux.Controls.Add(Me.Label55)
        Me.tpAux.Controls.Add(Me.Label60)
        Me.tpAux.Controls.Add(Me.Aux1_On)
        Me.tpAux.Controls.Add(Me.Aux1_Off)
        Me.tpAux.Controls.Add(Me.Aux1_Tog)
        Me.tpAux.Controls.Add(Me.Aux1_Fol)
        Me.tpAux.Controls.Add(Me.Aux1_R6)
        Me.tpAux.Controls.Add(Me.Aux1_R5)
        Me.tpAux.Controls.Add(Me.Aux1_R8)
        Me.tpAux.Controls.Add(Me.Aux1_R7)
        Me.tpAux.Controls.Add(Me.Aux1_R2)
        Me.tpAux.Controls.Add(Me.Aux1_R1)
        Me.tpAux.Controls.Add(Me.Aux1_R4)
        Me.tpAux.Controls.Add(Me.Aux1_R3)
        Me.tpAux.Location = New System.Drawing.Point(4, 22)
        Me.tpAux.Name = "tpAux"
        Me.tpAux.Size = New System.Drawing.Size(972, 386)
        Me.tpAux.TabIndex = 2
        Me.tpAux.Text = "Aux Input Settings"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(443, 61)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(66, 24)
        Me.Label66.TabIndex = 144
        Me.Label66.Text = "Input Contacts" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    NO   NC"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aux2_NO
        '
        Me.Aux2_NO.AutoSize = True
        Me.Aux2_NO.Location = New System.Drawing.Point(461, 109)
        Me.Aux2_NO.Name = "Aux2_NO"
        Me.Aux2_NO.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_NO.TabIndex = 143
        Me.Aux2_NO.UseVisualStyleBackColor = True
        '
        'Aux2_NC
        '
        Me.Aux2_NC.AutoSize = True
        Me.Aux2_NC.Location = New System.Drawing.Point(482, 109)
        Me.Aux2_NC.Name = "Aux2_NC"
        Me.Aux2_NC.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_NC.TabIndex = 142
        Me.Aux2_NC.UseVisualStyleBackColor = True
        '
        'Aux1_NO
        '
        Me.Aux1_NO.AutoSize = True
        Me.Aux1_NO.Location = New System.Drawing.Point(461, 89)
        Me.Aux1_NO.Name = "Aux1_NO"
        Me.Aux1_NO.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_NO.TabIndex = 141
        Me.Aux1_NO.UseVisualStyleBackColor = True
        '
        'Aux1_NC
        '
        Me.Aux1_NC.AutoSize = True
        Me.Aux1_NC.Location = New System.Drawing.Point(482, 89)
        Me.Aux1_NC.Name = "Aux1_NC"
        Me.Aux1_NC.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_NC.TabIndex = 140
        Me.Aux1_NC.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(92, 108)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(60, 13)
        Me.Label61.TabIndex = 139
        Me.Label61.Text = "Aux input 2"
        '
        'Aux2_On
        '
        Me.Aux2_On.AutoSize = True
        Me.Aux2_On.Location = New System.Drawing.Point(300, 109)
        Me.Aux2_On.Name = "Aux2_On"
        Me.Aux2_On.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_On.TabIndex = 138
        Me.Aux2_On.UseVisualStyleBackColor = True
        '
        'Aux2_Off
        '
        Me.Aux2_Off.AutoSize = True
        Me.Aux2_Off.Location = New System.Drawing.Point(321, 108)
        Me.Aux2_Off.Name = "Aux2_Off"
        Me.Aux2_Off.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_Off.TabIndex = 137
        Me.Aux2_Off.UseVisualStyleBackColor = True
        '
        'Aux2_Tog
        '
        Me.Aux2_Tog.AutoSize = True
        Me.Aux2_Tog.Location = New System.Drawing.Point(342, 108)
        Me.Aux2_Tog.Name = "Aux2_Tog"
        Me.Aux2_Tog.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_Tog.TabIndex = 136
        Me.Aux2_Tog.UseVisualStyleBackColor = True
        '
        'Aux2_Fol
        '
        Me.Aux2_Fol.AutoSize = True
        Me.Aux2_Fol.Location = New System.Drawing.Point(363, 108)
        Me.Aux2_Fol.Name = "Aux2_Fol"
        Me.Aux2_Fol.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_Fol.TabIndex = 135
        Me.Aux2_Fol.UseVisualStyleBackColor = True
        '
        'Aux2_R6
        '
        Me.Aux2_R6.AutoSize = True
        Me.Aux2_R6.Location = New System.Drawing.Point(244, 109)
        Me.Aux2_R6.Name = "Aux2_R6"
        Me.Aux2_R6.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R6.TabIndex = 134
        Me.Aux2_R6.UseVisualStyleBackColor = True
        '
        'Aux2_R5
        '
        Me.Aux2_R5.AutoSize = True
        Me.Aux2_R5.Location = New System.Drawing.Point(229, 109)
        Me.Aux2_R5.Name = "Aux2_R5"
        Me.Aux2_R5.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R5.TabIndex = 133
        Me.Aux2_R5.UseVisualStyleBackColor = True
        '
        'Aux2_R8
        '
        Me.Aux2_R8.AutoSize = True
        Me.Aux2_R8.Location = New System.Drawing.Point(274, 109)
        Me.Aux2_R8.Name = "Aux2_R8"
        Me.Aux2_R8.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R8.TabIndex = 132
        Me.Aux2_R8.UseVisualStyleBackColor = True
        '
        'Aux2_R7
        '
        Me.Aux2_R7.AutoSize = True
        Me.Aux2_R7.Location = New System.Drawing.Point(259, 109)
        Me.Aux2_R7.Name = "Aux2_R7"
        Me.Aux2_R7.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R7.TabIndex = 131
        Me.Aux2_R7.UseVisualStyleBackColor = True
        '
        'Aux2_R2
        '
        Me.Aux2_R2.AutoSize = True
        Me.Aux2_R2.Location = New System.Drawing.Point(184, 109)
        Me.Aux2_R2.Name = "Aux2_R2"
        Me.Aux2_R2.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R2.TabIndex = 130
        Me.Aux2_R2.UseVisualStyleBackColor = True
        '
        'Aux2_R1
        '
        Me.Aux2_R1.AutoSize = True
        Me.Aux2_R1.Location = New System.Drawing.Point(169, 109)
        Me.Aux2_R1.Name = "Aux2_R1"
        Me.Aux2_R1.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R1.TabIndex = 129
        Me.Aux2_R1.UseVisualStyleBackColor = True
        '
        'Aux2_R4
        '
        Me.Aux2_R4.AutoSize = True
        Me.Aux2_R4.Location = New System.Drawing.Point(214, 109)
        Me.Aux2_R4.Name = "Aux2_R4"
        Me.Aux2_R4.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R4.TabIndex = 128
        Me.Aux2_R4.UseVisualStyleBackColor = True
        '
        'Aux2_R3
        '
        Me.Aux2_R3.AutoSize = True
        Me.Aux2_R3.Location = New System.Drawing.Point(199, 109)
        Me.Aux2_R3.Name = "Aux2_R3"
        Me.Aux2_R3.Size = New System.Drawing.Size(15, 14)
        Me.Aux2_R3.TabIndex = 127
        Me.Aux2_R3.UseVisualStyleBackColor = True
        '
        'Aux1_Master
        '
        Me.Aux1_Master.AutoSize = True
        Me.Aux1_Master.Location = New System.Drawing.Point(398, 88)
        Me.Aux1_Master.Name = "Aux1_Master"
        Me.Aux1_Master.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_Master.TabIndex = 126
        Me.Aux1_Master.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(298, 61)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(127, 24)
        Me.Label54.TabIndex = 125
        Me.Label54.Text = "Function" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On   Off Toggle Follow Master"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(196, 73)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(44, 12)
        Me.Label55.TabIndex = 124
        Me.Label55.Text = "Relay 1-8"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(92, 88)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 13)
        Me.Label60.TabIndex = 123
        Me.Label60.Text = "Aux input 1"
        '
        'Aux1_On
        '
        Me.Aux1_On.AutoSize = True
        Me.Aux1_On.Location = New System.Drawing.Point(300, 89)
        Me.Aux1_On.Name = "Aux1_On"
        Me.Aux1_On.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_On.TabIndex = 121
        Me.Aux1_On.UseVisualStyleBackColor = True
        '
        'Aux1_Off
        '
        Me.Aux1_Off.AutoSize = True
        Me.Aux1_Off.Location = New System.Drawing.Point(321, 88)
        Me.Aux1_Off.Name = "Aux1_Off"
        Me.Aux1_Off.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_Off.TabIndex = 120
        Me.Aux1_Off.UseVisualStyleBackColor = True
        '
        'Aux1_Tog
        '
        Me.Aux1_Tog.AutoSize = True
        Me.Aux1_Tog.Location = New System.Drawing.Point(342, 88)
        Me.Aux1_Tog.Name = "Aux1_Tog"
        Me.Aux1_Tog.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_Tog.TabIndex = 119
        Me.Aux1_Tog.UseVisualStyleBackColor = True
        '
        'Aux1_Fol
        '
        Me.Aux1_Fol.AutoSize = True
        Me.Aux1_Fol.Location = New System.Drawing.Point(363, 88)
        Me.Aux1_Fol.Name = "Aux1_Fol"
        Me.Aux1_Fol.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_Fol.TabIndex = 118
        Me.Aux1_Fol.UseVisualStyleBackColor = True
        '
        'Aux1_R6
        '
        Me.Aux1_R6.AutoSize = True
        Me.Aux1_R6.Location = New System.Drawing.Point(244, 89)
        Me.Aux1_R6.Name = "Aux1_R6"
        Me.Aux1_R6.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R6.TabIndex = 117
        Me.Aux1_R6.UseVisualStyleBackColor = True
        '
        'Aux1_R5
        '
        Me.Aux1_R5.AutoSize = True
        Me.Aux1_R5.Location = New System.Drawing.Point(229, 89)
        Me.Aux1_R5.Name = "Aux1_R5"
        Me.Aux1_R5.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R5.TabIndex = 116
        Me.Aux1_R5.UseVisualStyleBackColor = True
        '
        'Aux1_R8
        '
        Me.Aux1_R8.AutoSize = True
        Me.Aux1_R8.Location = New System.Drawing.Point(274, 89)
        Me.Aux1_R8.Name = "Aux1_R8"
        Me.Aux1_R8.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R8.TabIndex = 115
        Me.Aux1_R8.UseVisualStyleBackColor = True
        '
        'Aux1_R7
        '
        Me.Aux1_R7.AutoSize = True
        Me.Aux1_R7.Location = New System.Drawing.Point(259, 89)
        Me.Aux1_R7.Name = "Aux1_R7"
        Me.Aux1_R7.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R7.TabIndex = 114
        Me.Aux1_R7.UseVisualStyleBackColor = True
        '
        'Aux1_R2
        '
        Me.Aux1_R2.AutoSize = True
        Me.Aux1_R2.Location = New System.Drawing.Point(184, 89)
        Me.Aux1_R2.Name = "Aux1_R2"
        Me.Aux1_R2.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R2.TabIndex = 113
        Me.Aux1_R2.UseVisualStyleBackColor = True
        '
        'Aux1_R1
        '
        Me.Aux1_R1.AutoSize = True
        Me.Aux1_R1.Location = New System.Drawing.Point(169, 89)
        Me.Aux1_R1.Name = "Aux1_R1"
        Me.Aux1_R1.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R1.TabIndex = 112
        Me.Aux1_R1.UseVisualStyleBackColor = True
        '
        'Aux1_R4
        '
        Me.Aux1_R4.AutoSize = True
        Me.Aux1_R4.Location = New System.Drawing.Point(214, 89)
        Me.Aux1_R4.Name = "Aux1_R4"
        Me.Aux1_R4.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R4.TabIndex = 111
        Me.Aux1_R4.UseVisualStyleBackColor = True
        '
        'Aux1_R3
        '
        Me.Aux1_R3.AutoSize = True
        Me.Aux1_R3.Location = New System.Drawing.Point(199, 89)
        Me.Aux1_R3.Name = "Aux1_R3"
        Me.Aux1_R3.Size = New System.Drawing.Size(15, 14)
        Me.Aux1_R3.TabIndex = 110
        Me.Aux1_R3.UseVisualStyleBackColor = True
        '
        'HScrollBar5
        '
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(62, 307)
        Me.HScrollBar5.Maximum = 15
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar5.TabIndex = 125
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(204, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 119
        Me.Label20.Text = "Max"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(62, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 118
        Me.Label21.Text = "Min"
        '
        'HScrollBar6
        '
        Me.HScrollBar6.LargeChange = 1
        Me.HScrollBar6.Location = New System.Drawing.Point(62, 69)
        Me.HScrollBar6.Maximum = 15
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar6.TabIndex = 116
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(23, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 115
        Me.Label22.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(23, 86)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 114
        Me.Label23.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 114)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 113
        Me.Label24.Text = "Mainlight"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 13)
        Me.Label25.TabIndex = 112
        Me.Label25.Text = "Backlight"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(204, 287)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "Max"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(62, 287)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 13)
        Me.Label27.TabIndex = 126
        Me.Label27.Text = "Min"
        '
        'HScrollBar7
        '
        Me.HScrollBar7.LargeChange = 1
        Me.HScrollBar7.Location = New System.Drawing.Point(62, 263)
        Me.HScrollBar7.Maximum = 15
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar7.TabIndex = 124
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(23, 321)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 123
        Me.Label28.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(23, 280)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 122
        Me.Label29.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 308)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(49, 13)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Mainlight"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 267)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 13)
        Me.Label31.TabIndex = 120
        Me.Label31.Text = "Backlight"
        '
        'HScrollBar8
        '
        Me.HScrollBar8.LargeChange = 1
        Me.HScrollBar8.Location = New System.Drawing.Point(62, 113)
        Me.HScrollBar8.Maximum = 15
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(169, 15)
        Me.HScrollBar8.TabIndex = 117
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(736, 197)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(129, 22)
        Me.Label32.TabIndex = 111
        Me.Label32.Text = "Control Plate 8"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(489, 197)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(129, 22)
        Me.Label33.TabIndex = 110
        Me.Label33.Text = "Control Plate 6"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(250, 197)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(129, 22)
        Me.Label34.TabIndex = 109
        Me.Label34.Text = "Control Plate 4"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 197)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(129, 22)
        Me.Label35.TabIndex = 108
        Me.Label35.Text = "Control Plate 2"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(736, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(129, 22)
        Me.Label36.TabIndex = 107
        Me.Label36.Text = "Control Plate 7"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(489, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(129, 22)
        Me.Label37.TabIndex = 106
        Me.Label37.Text = "Control Plate 5"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(250, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(129, 22)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "Control Plate 3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(129, 22)
        Me.Label39.TabIndex = 104
        Me.Label39.Text = "Control Plate 1"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(729, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 382)
        Me.Panel6.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(486, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 382)
        Me.Panel7.TabIndex = 3
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(243, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 382)
        Me.Panel11.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(2, 193)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(968, 1)
        Me.Panel12.TabIndex = 0
        '
        'ControlPannel_03_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.Controls.Add(Me.tcSetup)
        Me.Name = "ControlPannel_03_01"
        Me.Size = New System.Drawing.Size(982, 414)
        Me.tcSetup.ResumeLayout(False)
        Me.tpRelaySettings.ResumeLayout(False)
        Me.tpBaclPlateSettings.ResumeLayout(False)
        Me.tpBaclPlateSettings.PerformLayout()
        Me.tpAux.ResumeLayout(False)
        Me.tpAux.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
