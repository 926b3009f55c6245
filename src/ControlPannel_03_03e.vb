<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The DesignerGenerated attribute ties this class to the Windows Forms designer, which
    ''' rewrites these declarations whenever the control is edited in it. Hand edits to this block
    ''' can be lost, and renaming a field here alone leaves the designer's own references pointing
    ''' at the old name.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Parameters"
    ' 8ch switch condifguration [switch,channel]

    ' logic condifguration [logic]
    ' logic campare
    ' LogicAND [logic]

    'virtual switches
#End Region

#Region "Variables"


    ''' <summary>
    ''' This starts as False until something assigns it, so the control opens in whichever mode
    ''' False stands for. rb_Master and rb_Slave are separate controls and agree with this field
    ''' only if one is copied into the other.
    ''' </summary>
    Private Master_NotSlave As Boolean
#End Region


End Class
