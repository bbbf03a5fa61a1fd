Partial Class frmGARVIDEXPrint
    Inherits System.Windows.Forms.Form

End Class
