Partial Class frmGARVIDEXViewer
    Inherits System.Windows.Forms.Form

End Class
