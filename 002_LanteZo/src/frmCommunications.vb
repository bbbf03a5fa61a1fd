' Declares the control fields and shared state for a communications form, as one part of a partial
' class. Its other parts hold the layout and event code. Controls are declared WithEvents, so
' handlers in those parts can attach through Handles clauses. The fields at the end hold what is
' shared across the class: a connected BLE device, a bindable list of scan results with a separate
' counter, and a few untyped or string values. Importing System.IO.Ports.SerialPort brings that
' type's shared members into scope, so they can be called without the class name.
Imports System.ComponentModel
Imports System.IO.Ports.SerialPort
Imports System.Threading
Imports AV_ACControls
Imports BLELibrary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each control is declared WithEvents, assigning a new instance to one of these fields
    ''' moves any Handles-bound handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents btnAVC5_diPoll As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_pidFlow As System.Windows.Forms.Button
    Friend WithEvents btnACV5_macAddr As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_bleConfig1 As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cavSet As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_flPid As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_actLimit As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_actOvr As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cfmAlrm As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_devAlrm As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cfmBiasSet As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_aiScale As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_vlvId As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_cavSetName As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_KpCal As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_KiCal As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_demoMode As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_BACnetFHSetpoint As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_EnrgConsAlrm As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_vavCfg As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_purgeCfg As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_sashDef As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_setClk As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_diCfg As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnTestFunction As System.Windows.Forms.Button
    ''' <summary>
    ''' The progress bars and status labels here are only declared; their ranges and text are set
    ''' elsewhere in the class.
    ''' </summary>
    Friend WithEvents pbAVCConnect As System.Windows.Forms.ProgressBar
    Friend WithEvents btnAVC5_sysInfo1 As System.Windows.Forms.Button
    Friend WithEvents btnAVC5_resetBluetooth As System.Windows.Forms.Button
    Friend WithEvents btnStartScanningForDevices As System.Windows.Forms.Button
    Friend WithEvents cmboComBT As System.Windows.Forms.ComboBox
    Friend WithEvents lblNumberOfUnitsFound As System.Windows.Forms.Label
    Friend WithEvents PnlSignalStrength As System.Windows.Forms.Panel
    Friend WithEvents txtMinRssi As System.Windows.Forms.TextBox
    Friend WithEvents RbSigStrengthUltraLow As System.Windows.Forms.RadioButton
    Friend WithEvents RbSigStrengthUltraHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RbSigStrengthHigh As System.Windows.Forms.RadioButton
    Friend WithEvents RbSigStrengthMid As System.Windows.Forms.RadioButton
    Friend WithEvents RbSigStrengthLow As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnBTConnect As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' without marshalling, but a slow handler blocks the form.
    ''' </summary>
    Friend WithEvents tmrBluetoothConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents btnBluetoothDisconnect As System.Windows.Forms.Button
    Friend WithEvents pbBluetoothScanProgress As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' A scan timer separate from the connection timer lets the two be started and stopped on their
    ''' own.
    ''' </summary>
    Friend WithEvents tmrBluetoothScanTimer As System.Windows.Forms.Timer
    Friend WithEvents txtConnectProgress As System.Windows.Forms.Label
    Friend WithEvents gbUSBConnection As System.Windows.Forms.GroupBox
    Friend WithEvents gbBTConnection As System.Windows.Forms.GroupBox
    Friend WithEvents pnlRSSISelect As System.Windows.Forms.Panel
    Friend WithEvents pnlCommForm As System.Windows.Forms.Panel
    Friend WithEvents lbBTDevices As System.Windows.Forms.ListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblShowBTPassword As System.Windows.Forms.Label
    Friend WithEvents txtBTPassword As System.Windows.Forms.TextBox
    Friend WithEvents lbUSBDevices As System.Windows.Forms.ListBox
    Friend WithEvents lblNumberOfUSBDevicesFound As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other timers, this one only fires once Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents tmrUpdateCommPorts As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBLESignalStrength As System.Windows.Forms.Label
    Friend WithEvents lblRSSI As System.Windows.Forms.Label
    Friend WithEvents gbBLESignalStrength As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnGARVIDEX_bleConfig1 As System.Windows.Forms.Button
    Friend WithEvents btnGARVIDEX_restBluetooth As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FILECONVERTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnScanForBTDevicesLevel0 As System.Windows.Forms.Button
    Friend WithEvents chkWaveformCounters As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' With no As clause this field is typed Object, so any value can be stored and member calls on
    ''' it are late-bound.
    ''' </summary>
    Dim UpdatePath
    ''' <summary>
    ''' This is Public, so code outside the form can read it, and it is Nothing until something
    ''' assigns it.
    ''' </summary>
    Public Response As String
    ''' <summary>
    ''' Typed as a plain Array, its element type is not fixed here, and it stays Nothing until
    ''' assigned.
    ''' </summary>
    Dim myPort As Array

    ''' <summary>
    ''' The device stays Nothing until a connection is made, so any use before that needs a Nothing
    ''' check.
    ''' </summary>
    Friend connectedDevice As BLEConnection

    'BLUETOOTH
    Private discoveredDevices As BindingList(Of ScanInfo)
    ''' <summary>
    ''' The BindingList above raises ListChanged on each add or remove, but this count is a separate
    ''' Integer that starts at 0. Nothing here keeps it equal to that list's Count.
    ''' </summary>
    Private NumberOfDiscoveredDevices As Integer

    ''' <summary>
    ''' Both strings start as Nothing rather than empty, so comparisons should allow for that.
    ''' </summary>
    Dim SSID As String
    Dim ProfileName As String

End Class
