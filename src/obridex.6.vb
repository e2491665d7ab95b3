Partial Public Class obridex
    Inherits System.Windows.Forms.Form

End Class
