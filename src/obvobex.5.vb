Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

End Class
