Partial Public Class Wizzard
    Inherits System.Windows.Forms.Form

End Class
