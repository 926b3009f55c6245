Partial Class ControlPannel_02_07
    Inherits System.Windows.Forms.UserControl

End Class
