Partial Class FormAmostra11
    Inherits System.Windows.Forms.Form

End Class
