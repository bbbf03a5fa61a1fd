Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Math


Partial Public Class frmAVCViewer
    Inherits System.Windows.Forms.Form

#Region "Component Designer generated code"

#End Region

End Class
