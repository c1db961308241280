Partial Class browser
    Inherits System.Windows.Forms.Form

    Private WithEvents Garmetra_New As Panel
    Private WithEvents Garmetra_CLose As Panel
    Private WithEvents Garmetra_Features As Panel
End Class
