Partial Class data
    Inherits System.Windows.Forms.Form

End Class
