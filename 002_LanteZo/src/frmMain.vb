' Defines the main window's designer-side state: fields for communication and amplifier-assembly
' test progress, plus references to every control and component on the form. The constructor runs
' InitializeComponent first, and Dispose releases the components container only on an explicit
' dispose, then always passes the call to the base Form. Each control is declared WithEvents, so
' any Handles clause in this class binds to its events automatically. The timer, menu items and
' status labels are declared here but read and changed by the form's other methods.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------------------------------
    'Window variables
    '-----------------------------------------------------------------------------------------------------

    Private DisplayMsgCondition As Boolean      'used to prevent the same comm error from being displayed more than once
    ''' <summary>
    ''' Being Boolean, it can hold only on or off, not a running count, so each flash step can only
    ''' toggle it.
    ''' </summary>
    Private CommFlashCount As Boolean           'says if Comm flash led is on or off

    Private PollForDataCompleted As Boolean     '(boolean)tells us if the polling process has nearly been completed
    Private MicAmpAssyTestCounter As Integer    '{loop counter)used to scroll through values of amplifier assembly test frequency
    Private MicAmpAssyTestFreqFile As String    '(string)file containing the test frequency values of the of the microphone amplifier assembly test file read from the disk
    Private MicAmpAssyTestDuration As Integer   '(integer)the current test's duration
    Private MicAmpAssyTestStep As Integer       '(integer)the amplifier assembly test step
    ''' <summary>
    ''' VB sizes an array by its upper bound, so (4) gives five elements, indices 0 through 4, one
    ''' prior state per sensor slot.
    ''' </summary>
    Private SensorPriorState(4) As Boolean      '(boolean array)

    ''' <summary>
    ''' Any setup added here must come after InitializeComponent, because the designer assigns the
    ''' WithEvents control fields only inside that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when disposing the container throws, so the
        ' Form's own handle and resources are still released.
        Try
            ' disposing is False when the call comes from the finalizer; managed objects must not
            ' be touched then, so the container is released only on an explicit Dispose. The
            ' Nothing check covers a container that was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call must run on both paths, or the underlying window handle would not be
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches Handles-bound handlers from the old
    ''' object and attaches them to the new one, so replacing a control at run time keeps its events
    ''' wired.
    ''' </summary>
    Friend WithEvents lblRfe As System.Windows.Forms.Label
    Friend WithEvents lblGauge1VolDisplayUnits As System.Windows.Forms.Label
    Friend WithEvents lblVTG3InsightMode As System.Windows.Forms.Label
    Friend WithEvents lblShowAllComm As System.Windows.Forms.Label
    Friend WithEvents lblFactoryMode As System.Windows.Forms.Label
    Friend WithEvents lblDebugMode As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblUpdateFlash As System.Windows.Forms.Label
    Friend WithEvents lblAnalogOutputSignal As System.Windows.Forms.Label
    Friend WithEvents lblGauge1VolDisplay As System.Windows.Forms.Label
    ''' <summary>
    ''' This meter comes from the NationalInstruments UI library rather than Windows Forms, so that
    ''' assembly must be present for the form to load.
    ''' </summary>
    Friend WithEvents Meter1 As NationalInstruments.UI.WindowsForms.Meter
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler can update labels
    ''' and the meter directly, but any long poll inside it freezes the window until it returns.
    ''' </summary>
    Friend WithEvents tmrPollForActiveData As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Menu items are not in Me.Controls; they sit in the MenuStrip's item tree, so code reaches
    ''' them through these fields and their DropDownItems.
    ''' </summary>
    Friend WithEvents FILEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromControllerFlashMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FromComputerDiskFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloneFromComputerDiskFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToControllerFlashMemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToComputerDiskFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EXITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOLSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowAdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiltersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BACnetConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HexDecBinCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HELPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DownloadCurrentVTG3FirmwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents pnlValdarelLogo As System.Windows.Forms.Panel
    Friend WithEvents AnalogOutputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AirflowMeasurementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllParametersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalancerReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VIEWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllParametersToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemInfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The dialog is kept as a field, so it retains the folder and file name of the last save
    ''' between uses on this form.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ListDeviceConfigurationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForInsightUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetrieveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblBluetoothConnected As System.Windows.Forms.Label
    Friend WithEvents ledBluetoothConnectedBlack As System.Windows.Forms.PictureBox
    Friend WithEvents ledBluetoothConnectedGreen As System.Windows.Forms.PictureBox
    Friend WithEvents ledBluetoothConnectedRed As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ToolStripStatusLabel items are not Controls; they live in StatusStrip1's Items collection,
    ''' so code updates them through these fields, and only from the UI thread.
    ''' </summary>
    Friend WithEvents tssl1CommStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ttsl1ScanRate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssCommTxCounter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssCommRxCounter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssCommErrorCounter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssCommTimeoutErrorConter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssl1Sn As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssl1TagName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSSLAccuNetId As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssl1MacAddress As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssl1UsbPowerSelected As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tssVTG3InsightUpdateAvailable As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CloseWindowAfterUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayCommDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
