Partial Class frmAVCViewer
    Inherits System.Windows.Forms.Form

End Class
