Partial Class Regnskab
    Inherits System.Windows.Forms.Form

End Class
