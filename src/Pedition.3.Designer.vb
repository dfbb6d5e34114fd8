Partial Class Pedition
    Inherits System.Windows.Forms.Form

End Class
