' Stand-in for BLELibrary (Bluetooth LE on Windows), which cannot run here. There is no adapter:
' a scan finds no device, so no connection is ever made, and connecting or sending fails.
Imports System.Threading.Tasks

Namespace BLELibrary

    Public Enum BLEStatus
        Disconnected
        Connecting
        Connected
    End Enum

    Public Enum BLEConnectionMode
        Unpaired
        Paired
    End Enum

    Public Class ScanInfo
        Public Property Name As String
        Public Property RSSI As Integer

        Public Function ConnectAsync() As Task(Of BLEConnection)
            Return Task.FromException(Of BLEConnection)(New NotSupportedException("Bluetooth LE is not available on this system."))
        End Function
    End Class

    Public Class BLEConnection
        Public Event ConnectionStatusChanged(ByVal info As ScanInfo, ByVal oldStatus As BLEStatus, ByVal newStatus As BLEStatus)
        Public Event MessageReceived(ByVal info As ScanInfo, ByVal message As String)

        Private status As BLEStatus = BLEStatus.Disconnected

        Friend Sub New(ByVal info As ScanInfo)
            Me.Info = info
        End Sub

        Public ReadOnly Property Info As ScanInfo
        Public ReadOnly Property Mode As BLEConnectionMode = BLEConnectionMode.Unpaired

        Public Sub Write(ByVal message As String)
            Throw New InvalidOperationException("No Bluetooth LE connection.")
        End Sub

        Public Function SendAsync(ByVal message As String) As Task
            Return Task.FromException(New InvalidOperationException("No Bluetooth LE connection."))
        End Function

        Public Sub Disconnect()
            Dim oldStatus As BLEStatus = status
            status = BLEStatus.Disconnected
            If oldStatus <> status Then RaiseEvent ConnectionStatusChanged(Info, oldStatus, status)
        End Sub

        Public Sub Unpair()
            _Mode = BLEConnectionMode.Unpaired
            Disconnect()
        End Sub
    End Class

    Public NotInheritable Class BLEHelper
        Public Shared ReadOnly Property Instance As New BLEHelper()
        Public Shared Property ConnectedDevice As BLEConnection

        Public Event AdvertisementReceived(ByVal info As ScanInfo)

        Private Sub New()
        End Sub

        Public Sub StartScan(ByVal minimumRssi As Integer)
        End Sub

        Public Sub StopScan()
        End Sub
    End Class

End Namespace
