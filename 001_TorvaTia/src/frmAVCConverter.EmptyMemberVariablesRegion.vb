Option Explicit On

Imports TorvaTia.AV_Commands
' added to make the pictures look more normal
Imports System.Drawing.Drawing2D
'***********************************************************************************************************
Partial Public Class frmAVCConverter
'THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW-
'THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW-


'THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW-
'THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW------------THE MAIN WINDOW-

#Region "Member Variables"








#End Region
'***********************************************************************************************************
'***********************************************************************************************************
'***********************************************************************************************************
End Class
'***********************************************************************************************************
'***********************************************************************************************************
'***********************************************************************************************************
