Partial Class HS
    Inherits System.Windows.Forms.Form

End Class
