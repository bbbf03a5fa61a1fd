' Designer half of a partial form class that declares the window's controls: menus, group boxes,
' labeled text boxes for two channels' low and high Hz and Cfm values, per-sensor boxes numbered 1
' to 4, flow and full-scale fields, command buttons, two context menus, a ToolTip and a Timer. The
' constructor calls InitializeComponent, and every control field stays Nothing until that call has
' run. Dispose releases the component container before handing off to the base Form. Two Boolean
' arrays at the end give the form its only non-control state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAVC_Airflow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Code in this form's other partial files must not touch any control field before
    ''' InitializeComponent returns, because until then each field holds Nothing and any access
    ''' raises NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws, so the base Form's cleanup is never skipped.
        Try
            ' Managed components are released only when disposing is True, meaning an explicit
            ' Dispose call rather than finalization. The Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring each control WithEvents lets Handles clauses in the form's other partial files
    ''' attach to its events. Friend scope makes the controls reachable from anywhere in the same
    ''' assembly, not only from inside this form.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Channel 1 has four boxes: an Hz and a Cfm value for a high point and the same pair for a low
    ''' point. The GroupBox2 fields below repeat this layout for channel 2.
    ''' </summary>
    Friend WithEvents txtCh1HighHz As System.Windows.Forms.TextBox
    Friend WithEvents txtCh1HighCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtCh1LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtCh1LowHz As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCh2HighHz As System.Windows.Forms.TextBox
    Friend WithEvents txtCh2HighCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtCh2LowCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtCh2LowHz As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Sensor1 to Sensor4 text boxes in the fields that follow come in parallel sets of four
    ''' (amplitude threshold, LfecOnAt, LfecOffAt, MeasuredHz), so any change to the sensor count
    ''' has to touch every set.
    ''' </summary>
    Friend WithEvents txtNumberOfActiveSensors As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSensor1AmplitudeThreshold As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor2AmplitudeThreshold As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor3AmplitudeThreshold As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor4AmplitudeThreshold As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFlowFactor As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtFlowUnits As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSensor4LfecOnAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor3LfecOnAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor2LfecOnAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1LfecOnAt As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSensor4LfecOffAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor3LfecOffAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor2LfecOffAt As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1LfecOffAt As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtSensor4MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor3MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor2MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtSensor1MeasuredHz As System.Windows.Forms.TextBox
    Friend WithEvents txtMeasuredFlow As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    ''' <summary>
    ''' The pair-level fields (CfmAdjust, FullScaleCfm, LfecPercent) exist once for each of two
    ''' sensor pairs, not once for each of the four sensors.
    ''' </summary>
    Friend WithEvents txtSensorPair2CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair1CfmAdjust As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents txtSensorPair1FullScaleCfm As System.Windows.Forms.TextBox
    Friend WithEvents cmdUpdateControllerView As System.Windows.Forms.Button
    Friend WithEvents ControllerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdateScreen As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so a Tick handler can read and
    ''' write these text boxes directly without marshaling.
    ''' </summary>
    Friend WithEvents tmrUpdateData As System.Windows.Forms.Timer
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtTotalHz As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both context menus are declared here but are not attached to any control in this file; that
    ''' wiring has to happen wherever the controls are configured.
    ''' </summary>
    Friend WithEvents cmsLFECcutoff As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents csmConfigLFECLowThresholdValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair1LfecPercent As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtSensorPair2LfecPercent As System.Windows.Forms.TextBox
    Friend WithEvents cmsReadWrite As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateController As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents pnlValve2 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtAvcFullScale As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlEnable As System.Windows.Forms.Panel

    ''' <summary>
    ''' In VB, (4) sets the upper bound, so each array has five elements, indices 0 through 4, and
    ''' sensor numbers 1 to 4 can be used directly as indices. Every element starts as False.
    ''' </summary>
    Private SensorPriorState(4) As Boolean
    ''' <summary>
    ''' Sized exactly like SensorPriorState, so any index that is valid in one array is valid in the
    ''' other, and elements can be compared pairwise in a single loop.
    ''' </summary>
    Private SensorCurrentState(4) As Boolean
End Class
