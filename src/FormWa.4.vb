Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

End Class
