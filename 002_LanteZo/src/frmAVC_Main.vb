' Holds form-level state for the main window's partial class: saved control coordinates, panel
' drag state, gauge min and max bounds, airflow and face-velocity limits, and DirectShow
' interfaces for two video feeds. Most values come in pairs, either a min and a max per gauge or
' one interface per camera, and each half of a pair is its own field.
Imports AccuValve_Insight
Imports BLELibrary
Imports DirectShowLib
Imports DirectShowLib.Utils
Imports NationalInstruments.UI
Imports System.ComponentModel
Imports System.Collections.Concurrent
Imports System.Management
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAVC_Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Get Control Placement Stuff"
    Private PointX As Integer
    Private PointY As Integer

#End Region
    Dim GaugeMinCount As Integer
    Dim PanelCaptured As Boolean
    Dim PanelGrabbed As Point
    Private DashboardConfigurationChanged As Boolean

    Dim CfmAvgPtTotal As Integer
    Dim CfmAvg As Integer
    Dim CfmAvgPtHigh As Integer
    Dim CfmAvgPtLow As Integer
    ''' <summary>
    ''' Doubles start at 0, so each min/max pair is equal until assigned, and a range taken from an
    ''' unset pair is zero wide.
    ''' </summary>
    Dim GFEmin As Double
    Dim GFEmax As Double
    Dim GAOmin As Double
    Dim GAOmax As Double
    Dim GAO1min As Double
    Dim GAO1max As Double
    Dim GAO2min As Double
    Dim GAO2max As Double
    Dim GCSmin As Double
    Dim GCSmax As Double
    Dim nimMin As Double
    Dim nimMax As Double
    Dim AirflowAlarmType As Integer

    'RIGHT-CLICK CHANGE GAUGE COLORS
    Dim ActiveCfmDeviationLowLimit As Double
    Dim ActiveCfmDeviationHighLimit As Double
    Dim ActiveCfmLowLimit As Double
    Dim ActiveCfmHighLimit As Double
    Dim ActiveFvDeviationLowLimit As Double
    Dim ActiveFvDeviationHighLimit As Double
    Dim ActiveFvLowLimit As Double
    Dim ActiveFvHighLimit As Double
    Dim ActiveFaceVelocitySetpoint As Integer
    Dim VelocityAverage As Integer

    'NeedleColorToolStripMenuItem 
#Region "Traps Windows commands"

    Public formOpen1 As Integer
    Public formOpen2 As Integer

#End Region

    ''' <summary>
    ''' These are Windows device-change codes sent with WM_DEVICECHANGE: one for a newly arrived
    ''' device, and 7 for any change in the device node tree.
    ''' </summary>
    Const DBT_DEVICEARRIVAL As Integer = 32768 ' = &H8000
    Private Const DBT_DEVNODES_CHANGED As Integer = 7
#Region "VideoWindow Cam 1"

    ''' <summary>
    ''' Each camera, numbered 1 or 2, has its own DirectShow set. The capture builder wires streams
    ''' into the graph builder's filter graph, and media control, events and video window act on
    ''' that same graph.
    ''' </summary>
    Private VideoWindow1 As IVideoWindow
    Private VideoWindow2 As IVideoWindow
    Private MediaControl1 As IMediaControl
    Private MediaControl2 As IMediaControl
    Private MediaEventEx1 As IMediaEventEx
    Private MediaEventEx2 As IMediaEventEx
    Private GraphBuilder1 As IGraphBuilder
    Private GraphBuilder2 As IGraphBuilder
    Private CaptureGraphBuilder1 As ICaptureGraphBuilder2
    Private CaptureGraphBuilder2 As ICaptureGraphBuilder2
    ''' <summary>
    ''' A DsROTEntry lists a filter graph in the Running Object Table so outside tools can inspect
    ''' it.
    ''' </summary>
    Private rot1 As DsROTEntry
    Private rot2 As DsROTEntry
    Private curloc As Point
    Private curloc2 As Point

#End Region

End Class
