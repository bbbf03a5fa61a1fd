Partial Class frmViewAll
    Inherits System.Windows.Forms.Form

End Class
