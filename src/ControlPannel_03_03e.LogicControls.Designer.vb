Partial Class ControlPannel_03_03e
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chk_LogicSwitch_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicSwitch_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicSwitch_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicSwitch_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicSwitch_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicSwitch_4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_LogicCompare_16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents chk_LogicCompare_15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents chk_LogicCompare_14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_LogicCompare_4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_OutputRelays10_18 As System.Windows.Forms.CheckBox
End Class
