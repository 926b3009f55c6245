' Declares a designer-generated partial user control that holds an on and an off integer value for
' each of four relays.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fields pair up per relay (numbered 1 to 4), and each field defaults to 0 until it is set.
    ''' </summary>
    Private intHexRelay1On As Integer
    Private intHexRelay1Off As Integer
    Private intHexRelay2On As Integer
    Private intHexRelay2Off As Integer
    Private intHexRelay3On As Integer
    Private intHexRelay3Off As Integer
    Private intHexRelay4On As Integer
    Private intHexRelay4Off As Integer

End Class
