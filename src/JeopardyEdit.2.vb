Partial Public Class JeopardyEdit
    Inherits System.Windows.Forms.Form

End Class
