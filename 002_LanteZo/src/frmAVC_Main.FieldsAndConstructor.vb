' Holds the main form's state: alarm texts, plot buffers, polling counters, a Bluetooth connection
' stopwatch, DirectShow message numbers and two camera layouts. Colour and camera fields take
' their values from My.Settings when the form object is created, before InitializeComponent runs
' in the constructor. Dispose calls closeinterfaces before it releases the designer components.
Imports System.Deployment.Application
Imports System.IO.Ports
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Management
Imports LanteZo.DialogExt
Imports BLELibrary.BluetoothDevices
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports DirectShowLib
Imports System.Runtime.CompilerServices
Imports LanteZo.CamGraph

Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

#Region "Variables/Properties"

#Region "Variables"
    ''' <summary>
    ''' VB array bounds are inclusive, so OkTc(10) holds eleven flags, indexes 0 to 10.
    ''' </summary>
    Private OkTc(10) As Boolean
    '
    Dim Plot1Y(1, 0) As Double
    ''' <summary>
    ''' Thirteen slots, indexes 0 to 12.
    ''' </summary>
    Dim CfmAvgPt(12) As Integer
    '
    ''plot variables
    Dim AlarmRelayStatus As Boolean = False
    ''' <summary>
    ''' AlarmMessage3 joins the texts of AlarmMessage1 and AlarmMessage2 into one message.
    ''' </summary>
    Dim AlarmMessage0 As String = ""
    Dim AlarmMessage1 As String = "Min/Max CFM Alarm"
    Dim AlarmMessage2 As String = "Setpoint Deviation Alarm"
    Dim AlarmMessage3 As String = "Min/Max and Setpoint Deviation Alarms"
    ''''''''''''''''''''''''''''''''''''''''''''''''''
    Dim SetpointMarkerColor = My.Settings.SetpointMarkerColorSelect
    Dim CfmHiLoAlarmBandColor = My.Settings.CfmHiLoAlarmBandColorSelect
    Dim SetpointDeviationAlarmColor = My.Settings.SetpointDeviationAlarmColorSelect
    Dim MainGaugeNeedleOverRangeColor As System.Drawing.Color = My.Settings.MainGaugeNeedleOverRangeColor
    Dim MainGaugeDigitalFlowMeasurementOverRangeColor As System.Drawing.Color = My.Settings.MainGaugeDigitalFlowMeasurementOverRangeColor
    Dim count% = 0
    Dim DataReceivedComplete As Boolean = False
    Dim WaitTime% = 5
    Public FirstLoad = True
    Dim windowReturn = -1
    Dim PreviousZero As Boolean = False
    Dim dropCount% = 0
    Dim PollingStep% = 0
    Friend BTConnectionIndicator As New Stopwatch
    Private WindowClosing As Boolean = False

    Friend isCloning As Boolean = False
    Dim isCreatingCloneFile As Boolean = False
#Region "DirectShow Vars"
    Private CurrentState As PlayState = PlayState.Stopped
    ''' <summary>
    ''' Convert.ToInt32 with base 16 accepts the 0X prefix, giving 32768, the Windows WM_APP value.
    ''' WM_GRAPHNOTIFY is therefore 32769.
    ''' </summary>
    Private WM_APP As Integer = Convert.ToInt32("0X8000", 16)
    Public WM_GRAPHNOTIFY As Integer = WM_APP + 1

    Dim dragmode As Boolean = True
    Dim movemode As Boolean = False
    Dim movemode2 As Boolean = False
    Dim dragmode2 As Boolean = True
#End Region
    '
    Dim camsSizeLock As Boolean = False
    ''' <summary>
    ''' Position, size, hidden flag and device index for each camera are all read from settings.
    ''' </summary>
    Dim Cam1Position As System.Drawing.Point = My.Settings.Camera1Position
    Dim cam1Size As System.Drawing.Size = My.Settings.Camera1Size
    Dim Cam2Position As System.Drawing.Point = My.Settings.Camera2Position
    Dim cam2Size As System.Drawing.Size = My.Settings.Camera2Size
    Dim cam1Hidden As Boolean = My.Settings.Camera1Hide
    Dim cam2Hidden As Boolean = My.Settings.Camera2Hide
    Public CameraNameList As New List(Of String)
    Public cam1Index As Integer = My.Settings.Camera1Index
    Public cam2Index As Integer = My.Settings.Camera2Index
    Public fromCameraSelection As Boolean = False

#End Region
#End Region

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if closeinterfaces or components.Dispose
        ' throws.
        Try
            ' closeinterfaces runs only on an explicit dispose with a components container, and
            ' always before that container is disposed.
            If disposing AndAlso components IsNot Nothing Then
                closeinterfaces()
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
