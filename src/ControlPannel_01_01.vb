' Declares part of a Windows Forms user control that holds a component container and paired on/off
' integer values for four relays.
Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_01_01
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each relay has an On and an Off integer, and each starts at zero until it is assigned.
    ''' </summary>
    Private Dim intHexRelay1On, intHexRelay1Off, intHexRelay2On, intHexRelay2Off As Integer
    Private Dim intHexRelay3On, intHexRelay3Off, intHexRelay4On, intHexRelay4Off As Integer

End Class
