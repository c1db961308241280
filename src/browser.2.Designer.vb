Partial Class browser
    Inherits System.Windows.Forms.Form

End Class
