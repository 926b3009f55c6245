Partial Class ControlPannel_01_01j
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents vsb_MaxLevel_OP4 As System.Windows.Forms.VScrollBar
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents chk_ForceMatchChan1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSequential As System.Windows.Forms.CheckBox
    Friend WithEvents pan_DimRange_4 As System.Windows.Forms.Panel
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents rb_0Per_4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_3Per_4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_1Per_4 As System.Windows.Forms.RadioButton
    Friend WithEvents pan_DimRange_3 As System.Windows.Forms.Panel
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents rb_0Per_3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_3Per_3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_1Per_3 As System.Windows.Forms.RadioButton
    Friend WithEvents pan_DimRange_2 As System.Windows.Forms.Panel
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents rb_0Per_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_3Per_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_1Per_2 As System.Windows.Forms.RadioButton
    Friend WithEvents pan_DimRange_1 As System.Windows.Forms.Panel
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents rb_0Per_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_3Per_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_1Per_1 As System.Windows.Forms.RadioButton
End Class
