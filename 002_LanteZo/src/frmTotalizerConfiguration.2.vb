Partial Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form

End Class
