Partial Class Style
    Inherits System.Windows.Forms.Form

End Class
