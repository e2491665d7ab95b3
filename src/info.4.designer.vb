Partial Class info
    Inherits System.Windows.Forms.Form

End Class
