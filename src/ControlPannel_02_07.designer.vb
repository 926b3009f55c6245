<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_02_07
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents _8WayTickBox1 As _8WayTickBox
    Friend WithEvents _8WayTickBox2 As _8WayTickBox
    Friend WithEvents _8WayTickBox3 As _8WayTickBox
    Friend WithEvents _8WayTickBox4 As _8WayTickBox
    Friend WithEvents _8WayTickBox5 As _8WayTickBox
    Friend WithEvents _8WayTickBox6 As _8WayTickBox
    Friend WithEvents _8WayTickBox7 As _8WayTickBox
    Friend WithEvents _8WayTickBox8 As _8WayTickBox
    Friend WithEvents Relay1BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay8BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay7BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay6BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay5BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay4BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay3BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay2BankAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Relay1StartupNoData As _3WayTickBox
    Friend WithEvents Relay2StartupNoData As _3WayTickBox
    Friend WithEvents Relay3StartupNoData As _3WayTickBox
    Friend WithEvents Relay4StartupNoData As _3WayTickBox
    Friend WithEvents Relay5StartupNoData As _3WayTickBox
    Friend WithEvents Relay6StartupNoData As _3WayTickBox
    Friend WithEvents Relay7StartupNoData As _3WayTickBox
    Friend WithEvents Relay8StartupNoData As _3WayTickBox
    Friend WithEvents Relay8RunningNoData As _3WayTickBox
    Friend WithEvents Relay7RunningNoData As _3WayTickBox
    Friend WithEvents Relay6RunningNoData As _3WayTickBox
    Friend WithEvents Relay5RunningNoData As _3WayTickBox
    Friend WithEvents Relay4RunningNoData As _3WayTickBox
    Friend WithEvents Relay3RunningNoData As _3WayTickBox
    Friend WithEvents Relay2RunningNoData As _3WayTickBox
    Friend WithEvents Relay1RunningNoData As _3WayTickBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AllRelaysUseSameBankAddress As System.Windows.Forms.CheckBox
    Friend WithEvents LCM_Address As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LossOfDataAtStartupMatchOutput1 As System.Windows.Forms.CheckBox
    Friend WithEvents LossOfDataWhenRunningMatchOutput1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents gbDimmingAddress As System.Windows.Forms.GroupBox
    Friend WithEvents Relay2DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay8DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay7DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay6DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay5DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay4DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay3DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Relay1DimAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents rbSwitching As System.Windows.Forms.RadioButton
    Friend WithEvents rbDimming As System.Windows.Forms.RadioButton
    Friend WithEvents TabBox As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_Address As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_LossOfData As System.Windows.Forms.TabPage
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TabPage_SwitchingLevels As System.Windows.Forms.TabPage
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents gbRelayOnLevel As System.Windows.Forms.GroupBox
    Friend WithEvents gbRelayOffLevel As System.Windows.Forms.GroupBox
    Friend WithEvents lbOP1_RelayON As System.Windows.Forms.Label
    Friend WithEvents hsbOP8_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP7_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP6_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP5_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP4_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP3_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP2_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP1_RelayON As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP8_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP7_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP6_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP5_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP4_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP3_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP2_RelayON As System.Windows.Forms.Label
    Friend WithEvents lbOP8_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbOP7_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP1_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP6_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP2_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP5_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP3_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP4_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP4_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP3_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP5_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP2_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP6_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents lbOP1_RelayOFF As System.Windows.Forms.Label
    Friend WithEvents hsbOP7_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents hsbOP8_RelayOFF As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents chkSelectCurtainD As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelectCurtainC As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelectCurtainB As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelectCurtainA As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TabPage_CurtainControl As System.Windows.Forms.TabPage
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents nudDirectionDelayA As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMotorRunA As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents nudDirectionDelayC As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMotorRunC As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDirectionDelayB As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMotorRunB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents nudDirectionDelayD As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMotorRunD As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label

    Dim TabStore_Address
    Dim TabStore_LossOfData
    Dim TabStore_RelaySwitchingLevels
    Dim TabStore_CurtainControl

End Class
