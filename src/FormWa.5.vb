Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Unlike the Friend fields, the main menu is Private, so other types in the assembly cannot
    ''' reach it through this form. Assigning a new object to any WithEvents field here moves its
    ''' Handles-bound handlers to that object and detaches them from the old one.
    ''' </summary>
    Private WithEvents MainMenu As System.Windows.Forms.MainMenu
#End Region

End Class
