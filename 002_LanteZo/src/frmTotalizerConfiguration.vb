' Declares the controls and working state of a Windows Forms dialog that holds twenty totalizer-ID
' panels, twenty device-ID panels, a file-name text box, a status label and a progress bar.
' Because the class is Partial, these fields are shared with the form's other partial parts.
' There, event handlers can attach to the controls through Handles clauses, which the WithEvents
' declarations allow. The controls are only declared here, not created, so the constructor must
' run InitializeComponent before any of them is touched.
Imports LanteZo.General_Functions
Imports System.IO.Ports
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTotalizerConfiguration
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblAccuNetConfigurationFileName As Label
    Friend WithEvents lblAccuNetConfigFileName As Label
    ''' <summary>
    ''' The twenty totalizer panels each have a label declared next to them, but the label numbers
    ''' do not follow the panel numbers, so pair them by declaration order rather than by name.
    ''' </summary>
    Friend WithEvents pnlTotalizerId1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents pnlTotalizerId20 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents pnlTotalizerId19 As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents pnlTotalizerId18 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents pnlTotalizerId17 As Panel
    Friend WithEvents Label24 As Label
    Friend WithEvents pnlTotalizerId16 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents pnlTotalizerId15 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents pnlTotalizerId14 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents pnlTotalizerId13 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents pnlTotalizerId12 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents pnlTotalizerId11 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents pnlTotalizerId10 As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents pnlTotalizerId9 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents pnlTotalizerId8 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents pnlTotalizerId7 As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents pnlTotalizerId6 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents pnlTotalizerId5 As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents pnlTotalizerId4 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents pnlTotalizerId3 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents pnlTotalizerId2 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents lblAccuNetId As Label
    Friend WithEvents Label25 As Label
    ''' <summary>
    ''' Unlike the totalizer panels, the device panels have no labels declared with them.
    ''' </summary>
    Friend WithEvents pnlDeviceId1 As Panel
    Friend WithEvents pnlDeviceId2 As Panel
    Friend WithEvents pnlDeviceId3 As Panel
    Friend WithEvents pnlDeviceId6 As Panel
    Friend WithEvents pnlDeviceId5 As Panel
    Friend WithEvents pnlDeviceId4 As Panel
    Friend WithEvents pnlDeviceId12 As Panel
    Friend WithEvents pnlDeviceId11 As Panel
    Friend WithEvents pnlDeviceId10 As Panel
    Friend WithEvents pnlDeviceId9 As Panel
    Friend WithEvents pnlDeviceId8 As Panel
    Friend WithEvents pnlDeviceId7 As Panel
    Friend WithEvents pnlDeviceId20 As Panel
    Friend WithEvents pnlDeviceId19 As Panel
    Friend WithEvents pnlDeviceId18 As Panel
    Friend WithEvents pnlDeviceId17 As Panel
    Friend WithEvents pnlDeviceId16 As Panel
    Friend WithEvents pnlDeviceId15 As Panel
    Friend WithEvents pnlDeviceId14 As Panel
    Friend WithEvents pnlDeviceId13 As Panel
    Friend WithEvents txtAccuNetConfigFileName As TextBox
    Friend WithEvents lblUploadingAccuNetTotalizerID As Label
    Friend WithEvents pbAddingAccunetDevices As ProgressBar

#Region "Declarations"
    ''' <summary>
    ''' This is the only Public field here, so other forms can read it; it stays False until it is
    ''' assigned.
    ''' </summary>
    Public ValidFileName As Boolean = False
    ''' <summary>
    ''' At class level, Dim makes a field Private. This field and the next one start at zero and
    ''' stay there until they are assigned.
    ''' </summary>
    Dim TotalNumberOfAccunetDevices As Integer

    Dim AccuNetTotalizerId As Integer
    Dim AccuNetNetworkDeviceInfo As String = ""
    ''' <summary>
    ''' The array stays Nothing until it is assigned, so check it before indexing.
    ''' </summary>
    Dim columns As String()
    ''' <summary>
    ''' This flag starts False and is changed only by assignment elsewhere in the form.
    ''' </summary>
    Dim LockAccuNetNetworkFile As Boolean = False
    Private AccunetDevicesConfigured As Integer = 0
    ''' <summary>
    ''' The list is created with the form, so items can be added without a null check; it starts
    ''' empty.
    ''' </summary>
    Private AccuNetESNList As New List(Of String)
    Private ESNPresent As Boolean = False
#End Region

    ''' <summary>
    ''' The designer call has to come first, because none of the control fields exist before it
    ''' runs.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
End Class
