Partial Class ControlSubBajos
    Inherits System.Windows.Forms.UserControl

End Class
