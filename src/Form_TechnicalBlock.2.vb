Partial Public Class Form_TechnicalBlock
    Inherits System.Windows.Forms.Form

End Class
