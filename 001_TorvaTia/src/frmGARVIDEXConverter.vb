' Declares the fields of a partial Windows Forms class marked with the DesignerGenerated
' attribute: a component container, labels, text boxes, tool strip menu items and one Boolean
' flag, all available to the rest of the class.
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileIO
Imports System.Deployment.Application
Imports System.Runtime.CompilerServices

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGARVIDEXConverter
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive the controls' events,
    ''' and assigning a different control to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label750 As System.Windows.Forms.Label
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents tbGARVIDEX3_FtunefAtFilterMax As System.Windows.Forms.TextBox
    Friend WithEvents tbGARVIDEX3_FtuneFilterMax As System.Windows.Forms.TextBox
    Friend WithEvents Label733 As System.Windows.Forms.Label
    Friend WithEvents Label734 As System.Windows.Forms.Label
    Friend WithEvents Label740 As System.Windows.Forms.Label
    Friend WithEvents tbGARVIDEX3_Ao1Filter As System.Windows.Forms.TextBox
    Friend WithEvents tbGARVIDEX3_CfmFilter As System.Windows.Forms.TextBox
    Friend WithEvents Label711 As System.Windows.Forms.Label
    Friend WithEvents Label712 As System.Windows.Forms.Label
    Friend WithEvents Label691 As System.Windows.Forms.Label
    Friend WithEvents Label692 As System.Windows.Forms.Label
    Friend WithEvents tbGARVIDEX3_DuctArea As System.Windows.Forms.TextBox
    Friend WithEvents Label633 As System.Windows.Forms.Label
    Friend WithEvents ConfigurationSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Dim field at class level is private to the class and starts as False until code sets it.
    ''' </summary>
    Dim firstLoad As Boolean

End Class
