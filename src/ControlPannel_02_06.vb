' Partial designer-generated user control that declares ten labels and eight horizontal scroll
' bars for the hsbOP1 to hsbOP8 relay-off settings, plus three untyped fields. The constructor
' builds the control through InitializeComponent, and disposal releases its component container
' before the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_02_06
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These fields have no As clause, so they are typed Object and start as Nothing.
    ''' </summary>
    Private TabStore_Address
    Private TabStore_LossOfData
    Private TabStore_RelaySwitchingLevels

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose runs even if disposing the container
        ' throws.
        Try
            ' When disposing is False, managed components are left alone; components can also be
            ' Nothing, so it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bind to these controls through Handles clauses.
    ''' </summary>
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

End Class
