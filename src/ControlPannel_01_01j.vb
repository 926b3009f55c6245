Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly. WithEvents lets
    ''' methods in any partial part of this class attach to the control's events with a Handles
    ''' clause. Each field holds Nothing until a control instance is assigned to it.
    ''' </summary>
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    ''' <summary>
    ''' When the user drags or clicks a scroll bar, its Value stays between Minimum and Maximum
    ''' minus LargeChange plus one. With Minimum 0, Maximum 100 and LargeChange 10, the user can
    ''' reach at most 91. Code that sets Value directly can go up to 100, and a value outside
    ''' Minimum to Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents HScrollBar17 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar18 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar19 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar20 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar21 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar22 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar23 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar24 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label136 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container. Controls added to its Controls collection are positioned relative
    ''' to it and are shown, hidden or disabled together with it.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar25 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar26 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar27 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar28 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar29 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar30 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar31 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar32 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label153 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lbl_ and vsb_ fields share suffixes OP1 to OP4 and the words Min and Max. The
    ''' declarations do not tie any label to any scroll bar, so a pairing exists only in code that
    ''' reads one and writes the other.
    ''' </summary>
    Friend WithEvents lbl_MinLevel_OP1 As System.Windows.Forms.Label
    Friend WithEvents lbl_MaxLevel_OP1 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents lbl_MinLevel_OP3 As System.Windows.Forms.Label
    Friend WithEvents lbl_MaxLevel_OP3 As System.Windows.Forms.Label
    ''' <summary>
    ''' A VScrollBar has its Minimum at the top, so dragging the thumb downward raises Value. With
    ''' Minimum 0 and Maximum 100, the thumb at the top gives 0. Reading it as Maximum minus Value
    ''' gives a number that grows as the thumb moves up.
    ''' </summary>
    Friend WithEvents vsb_MinLevel_OP3 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents vsb_MaxLevel_OP3 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents lbl_MinLevel_OP2 As System.Windows.Forms.Label
    Friend WithEvents lbl_MaxLevel_OP2 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged is raised whenever Value changes, whether by the user or by code. Scroll is
    ''' raised only by user interaction, so setting Value in code fires ValueChanged handlers but
    ''' not Scroll handlers.
    ''' </summary>
    Friend WithEvents vsb_MinLevel_OP2 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents vsb_MaxLevel_OP2 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents lbl_MinLevel_OP4 As System.Windows.Forms.Label
    Friend WithEvents lbl_MaxLevel_OP4 As System.Windows.Forms.Label
    Friend WithEvents vsb_MinLevel_OP4 As System.Windows.Forms.VScrollBar

    ''' <summary>
    ''' Class-level Dim is Private in VB, so these fields are visible only inside this class,
    ''' including its other partial parts. Integer fields start at 0 until they are assigned.
    ''' </summary>
    Dim intHexRelay1On As Integer
    ''' <summary>
    ''' On and off values are kept in separate fields for each of the four outputs. Code that writes
    ''' one of a pair does not change the other.
    ''' </summary>
    Dim intHexRelay1Off As Integer
    ''' <summary>
    ''' The declarations enforce no range on these Integer fields and no order between an On value
    ''' and an Off value. An On of 0 and an Off of 0 are both legal, and they cannot be told apart
    ''' from a pair that was never assigned.
    ''' </summary>
    Dim intHexRelay2On As Integer
    Dim intHexRelay2Off As Integer
    Dim intHexRelay3On As Integer
    Dim intHexRelay3Off As Integer
    Dim intHexRelay4On As Integer
    Dim intHexRelay4Off As Integer

End Class
