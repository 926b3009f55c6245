Partial Class ControlPannel_03_01
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Aux2_R3 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_Master As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Aux1_On As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_Off As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_Tog As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_Fol As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R6 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R5 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R8 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R7 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R2 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R1 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R4 As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_R3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Aux2_NO As System.Windows.Forms.CheckBox
    Friend WithEvents Aux2_NC As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_NO As System.Windows.Forms.CheckBox
    Friend WithEvents Aux1_NC As System.Windows.Forms.CheckBox
End Class
