Partial Class frmAVC_ConfigFormPg2_8x11
    Inherits System.Windows.Forms.Form

End Class
