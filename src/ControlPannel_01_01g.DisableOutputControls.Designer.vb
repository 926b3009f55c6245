Partial Class ControlPannel_01_01g
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chk_DisableOuput_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_DisableOuput_2 As System.Windows.Forms.CheckBox
End Class
