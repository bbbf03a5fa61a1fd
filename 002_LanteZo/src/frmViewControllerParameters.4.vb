Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

End Class
