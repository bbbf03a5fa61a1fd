Imports System.IO.Ports
Imports System.Threading
Imports System.Xml.Serialization
Imports System.Management
Imports System.Deployment.Application
Imports System.ComponentModel
Imports BLELibrary

Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6


Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    Private Sub frmCommunications_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CheckForUpdatesAtCommunicationsForm()
        Catch ex As Exception
            ' Without a ClickOnce deployment (System.Deployment is absent under Mono) there is no update check.
        End Try
        If Not My.Settings.AcceptUserAgreement Then ShowUiWindow("frmFirstRun", 0, 0)
        frmSoftwareRegistrationForm1.ShowDialog()
        If ForceCloseFromMainUI Then Exit Sub
        SetUserLevelFunctions()
        cmboComBaud.SelectedItem = "115200"
        discoveredDevices = New BindingList(Of ScanInfo)
        AddHandler BLEHelper.Instance.AdvertisementReceived, AddressOf AdReceived
        tmrUpdateCommPorts.Enabled = True
    End Sub

End Class
