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
        CommDoUntilResponseTime = 2000
        TotalWaitSeconds = 5
        tmrSerialReceive.Enabled = True
        Try
            CheckForUpdatesAtCommunicationsForm()
        Catch ex As Exception
            ' Without a ClickOnce deployment (System.Deployment is absent under Mono) there is no update check.
        End Try
        If Not My.Settings.AcceptUserAgreement Then ShowUiWindow("frmFirstRun", 0, 0)
        frmSoftwareRegistrationForm1.ShowDialog()
        If ForceCloseFromMainUI Then Close() : Exit Sub
        SetUserLevelFunctions()
        cmboComBaud.SelectedItem = "115200"
        discoveredDevices = New BindingList(Of ScanInfo)
        AddHandler BLEHelper.Instance.AdvertisementReceived, AddressOf AdReceived
        tmrUpdateCommPorts.Enabled = True
    End Sub

    ''' <summary>
    ''' The serial receive side. Mono never raises SerialPort.DataReceived, so tmrSerialReceive and
    ''' the PollData wait loop also read what has arrived.
    ''' </summary>
    Private WithEvents tmrSerialReceive As New System.Windows.Forms.Timer With {.Interval = 10}
    Private SerialInput As String = ""

    Private Sub SerialPort1_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ReadSerialInput()
    End Sub

    Private Sub tmrSerialReceive_Tick(sender As Object, e As EventArgs) Handles tmrSerialReceive.Tick
        ReadSerialInput()
    End Sub

    Public Sub ReadSerialInput()
        Try
            If SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then ReceivedText(SerialPort1.ReadExisting())
        Catch ex As Exception
            If DebugModeVFlag = True Then Console.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Collects received text up to each CR. A whole line goes to txtReceived, and also to ddString
    ''' while DataDumpInProgress and to AimTotalizerListing while RequestAimTotalizerList.
    ''' </summary>
    Public Sub ReceivedText(ByVal [text] As String)
        If txtReceived.InvokeRequired Then
            Invoke(New SetTextCallback(AddressOf ReceivedText), New Object() {[text]})
            Exit Sub
        End If
        SerialInput &= [text]
        Dim EndOfLine As Integer = SerialInput.IndexOf(vbCr)
        Do While EndOfLine >= 0
            Dim Line As String = SerialInput.Substring(0, EndOfLine).Replace(vbLf, "")
            SerialInput = SerialInput.Substring(EndOfLine + 1)
            If Line <> "" Then
                txtReceived.Text = Line
                If RequestAimTotalizerList Then AimTotalizerListing &= Line & vbCrLf
                If DataDumpInProgress Then ddString = ddString & Line & Chr(13)
            End If
            EndOfLine = SerialInput.IndexOf(vbCr)
        Loop
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        OpenCommPort()
    End Sub

    Private Sub btnDisconnect_Click(sender As Object, e As EventArgs) Handles btnDisconnect.Click
        CloseCommPort()
    End Sub

    ''' <summary>A port picked in cmboComPort becomes the selected USB device.</summary>
    Private Sub cmboComPort_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmboComPort.SelectionChangeCommitted
        If cmboComPort.SelectedItem Is Nothing Then Exit Sub
        If Not lbUSBDevices.Items.Contains(cmboComPort.SelectedItem) Then lbUSBDevices.Items.Add(cmboComPort.SelectedItem)
        lbUSBDevices.SelectedItem = cmboComPort.SelectedItem
        cmboComBaud_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>No device-change message arrives under Mono, so the port list is refreshed on activation.</summary>
    Private Sub frmCommunications_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Not (BleUserStatus Or USBUserStatus Or SerialPort1.IsOpen) Then tmrUpdateCommPorts.Start()
    End Sub

    Private Sub frmCommunications_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        tmrUpdateCommPorts.Stop()
    End Sub

    ''' <summary>The logs opened by the logging check boxes (file numbers 1 and 3) are closed.</summary>
    Private Sub frmCommunications_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FileClose(1, 3)
    End Sub

    Private Sub frmCommunications_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        tmrSerialReceive.Enabled = False
        If SerialPort1.IsOpen Then SerialPort1.Close()
    End Sub

End Class
