Partial Class frmAVR6Viewer
    Inherits System.Windows.Forms.Form

End Class
