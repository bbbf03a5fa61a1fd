''' <summary>
''' Declares frmCommunications as a Windows Forms form, marked designer-generated.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class frmCommunications
    Inherits System.Windows.Forms.Form

End Class
