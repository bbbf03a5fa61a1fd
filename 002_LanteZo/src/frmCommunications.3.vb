Imports System.IO.Ports
Imports System.Threading
Imports System.Xml.Serialization
Imports System.Management
Imports System.Deployment.Application

Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6


Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form


End Class
