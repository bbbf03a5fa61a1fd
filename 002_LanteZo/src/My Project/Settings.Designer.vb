Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AcceptUserAgreement() As Boolean
            Get
                Return CType(Me("AcceptUserAgreement"), Boolean)
            End Get
            Set(value As Boolean)
                Me("AcceptUserAgreement") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CloseWindowAfterUpdate() As Boolean
            Get
                Return CType(Me("CloseWindowAfterUpdate"), Boolean)
            End Get
            Set(value As Boolean)
                Me("CloseWindowAfterUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property SoftwareProductKeys() As String
            Get
                Return CType(Me("SoftwareProductKeys"), String)
            End Get
            Set(value As String)
                Me("SoftwareProductKeys") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SoftwareProductKeysConfirmed() As Boolean
            Get
                Return CType(Me("SoftwareProductKeysConfirmed"), Boolean)
            End Get
            Set(value As Boolean)
                Me("SoftwareProductKeysConfirmed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property OldSoftwareProductKey() As String
            Get
                Return CType(Me("OldSoftwareProductKey"), String)
            End Get
            Set(value As String)
                Me("OldSoftwareProductKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OldSoftwareKeyInvalid() As Boolean
            Get
                Return CType(Me("OldSoftwareKeyInvalid"), Boolean)
            End Get
            Set(value As Boolean)
                Me("OldSoftwareKeyInvalid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property KeysMarkedAsInvalid() As Boolean
            Get
                Return CType(Me("KeysMarkedAsInvalid"), Boolean)
            End Get
            Set(value As Boolean)
                Me("KeysMarkedAsInvalid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ComputerSerialNumber() As Long
            Get
                Return CType(Me("ComputerSerialNumber"), Long)
            End Get
            Set(value As Long)
                Me("ComputerSerialNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property UserAccessLevel() As Integer
            Get
                Return CType(Me("UserAccessLevel"), Integer)
            End Get
            Set(value As Integer)
                Me("UserAccessLevel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserFirstName() As String
            Get
                Return CType(Me("UserFirstName"), String)
            End Get
            Set(value As String)
                Me("UserFirstName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserLastName() As String
            Get
                Return CType(Me("UserLastName"), String)
            End Get
            Set(value As String)
                Me("UserLastName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserJobTitle() As String
            Get
                Return CType(Me("UserJobTitle"), String)
            End Get
            Set(value As String)
                Me("UserJobTitle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserCompanyName() As String
            Get
                Return CType(Me("UserCompanyName"), String)
            End Get
            Set(value As String)
                Me("UserCompanyName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserAddress1() As String
            Get
                Return CType(Me("UserAddress1"), String)
            End Get
            Set(value As String)
                Me("UserAddress1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserAddress2() As String
            Get
                Return CType(Me("UserAddress2"), String)
            End Get
            Set(value As String)
                Me("UserAddress2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserAddressCity() As String
            Get
                Return CType(Me("UserAddressCity"), String)
            End Get
            Set(value As String)
                Me("UserAddressCity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserState() As String
            Get
                Return CType(Me("UserState"), String)
            End Get
            Set(value As String)
                Me("UserState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserPostalZip() As String
            Get
                Return CType(Me("UserPostalZip"), String)
            End Get
            Set(value As String)
                Me("UserPostalZip") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserPhoneNumber() As String
            Get
                Return CType(Me("UserPhoneNumber"), String)
            End Get
            Set(value As String)
                Me("UserPhoneNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserEmail() As String
            Get
                Return CType(Me("UserEmail"), String)
            End Get
            Set(value As String)
                Me("UserEmail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserLocalRepCompany() As String
            Get
                Return CType(Me("UserLocalRepCompany"), String)
            End Get
            Set(value As String)
                Me("UserLocalRepCompany") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UserLocalRepContact() As String
            Get
                Return CType(Me("UserLocalRepContact"), String)
            End Get
            Set(value As String)
                Me("UserLocalRepContact") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property DataDumpErrorCount() As Integer
            Get
                Return CType(Me("DataDumpErrorCount"), Integer)
            End Get
            Set(value As Integer)
                Me("DataDumpErrorCount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DisplayCommDataCounter() As Boolean
            Get
                Return CType(Me("DisplayCommDataCounter"), Boolean)
            End Get
            Set(value As Boolean)
                Me("DisplayCommDataCounter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ViewDataThroughputIndicator() As Boolean
            Get
                Return CType(Me("ViewDataThroughputIndicator"), Boolean)
            End Get
            Set(value As Boolean)
                Me("ViewDataThroughputIndicator") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ViewWaveformCounters() As Boolean
            Get
                Return CType(Me("ViewWaveformCounters"), Boolean)
            End Get
            Set(value As Boolean)
                Me("ViewWaveformCounters") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property UserDashboard() As Boolean
            Get
                Return CType(Me("UserDashboard"), Boolean)
            End Get
            Set(value As Boolean)
                Me("UserDashboard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property frmMainUiWidth() As Integer
            Get
                Return CType(Me("frmMainUiWidth"), Integer)
            End Get
            Set(value As Integer)
                Me("frmMainUiWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property frmMainUiHeight() As Integer
            Get
                Return CType(Me("frmMainUiHeight"), Integer)
            End Get
            Set(value As Integer)
                Me("frmMainUiHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")> _
        Public Property CfmHiLoAlarmBandColorSelect() As Global.System.Drawing.Color
            Get
                Return CType(Me("CfmHiLoAlarmBandColorSelect"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("CfmHiLoAlarmBandColorSelect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Yellow")> _
        Public Property SetpointDeviationAlarmColorSelect() As Global.System.Drawing.Color
            Get
                Return CType(Me("SetpointDeviationAlarmColorSelect"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("SetpointDeviationAlarmColorSelect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")> _
        Public Property SetpointMarkerColorSelect() As Global.System.Drawing.Color
            Get
                Return CType(Me("SetpointMarkerColorSelect"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("SetpointMarkerColorSelect") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")> _
        Public Property MainGaugeNeedleOverRangeColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MainGaugeNeedleOverRangeColor"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("MainGaugeNeedleOverRangeColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")> _
        Public Property MainGaugeDigitalFlowMeasurementOverRangeColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("MainGaugeDigitalFlowMeasurementOverRangeColor"), Global.System.Drawing.Color)
            End Get
            Set(value As Global.System.Drawing.Color)
                Me("MainGaugeDigitalFlowMeasurementOverRangeColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 27")> _
        Public Property PanelAirflowVolumeLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("PanelAirflowVolumeLocation"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("PanelAirflowVolumeLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 371")> _
        Public Property Panel11Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("Panel11Location"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("Panel11Location") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 543")> _
        Public Property Panel1Location() As Global.System.Drawing.Point
            Get
                Return CType(Me("Panel1Location"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("Panel1Location") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("736, 27")> _
        Public Property PanelAirflowSetpointLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("PanelAirflowSetpointLocation"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("PanelAirflowSetpointLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("736, 247")> _
        Public Property PanelControlOutputLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("PanelControlOutputLocation"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("PanelControlOutputLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("912, 247")> _
        Public Property PanelValvePositionLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("PanelValvePositionLocation"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("PanelValvePositionLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("912, 27")> _
        Public Property PanelAirflowOutputLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("PanelAirflowOutputLocation"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("PanelAirflowOutputLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("736, 467")> _
        Public Property PanelAlarmControlLocation() As Global.System.Drawing.Point
            Get
                Return CType(Me("PanelAlarmControlLocation"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("PanelAlarmControlLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PanelAirflowVolumevisible() As Boolean
            Get
                Return CType(Me("PanelAirflowVolumevisible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PanelAirflowVolumevisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Panel11visible() As Boolean
            Get
                Return CType(Me("Panel11visible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Panel11visible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Panel1visible() As Boolean
            Get
                Return CType(Me("Panel1visible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Panel1visible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PanelAirflowSetpointvisible() As Boolean
            Get
                Return CType(Me("PanelAirflowSetpointvisible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PanelAirflowSetpointvisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PanelControlOutputvisible() As Boolean
            Get
                Return CType(Me("PanelControlOutputvisible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PanelControlOutputvisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PanelValvePositionvisible() As Boolean
            Get
                Return CType(Me("PanelValvePositionvisible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PanelValvePositionvisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PanelAirflowOutputvisible() As Boolean
            Get
                Return CType(Me("PanelAirflowOutputvisible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PanelAirflowOutputvisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PanelAlarmControlvisible() As Boolean
            Get
                Return CType(Me("PanelAlarmControlvisible"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PanelAlarmControlvisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Camera1Index() As Integer
            Get
                Return CType(Me("Camera1Index"), Integer)
            End Get
            Set(value As Integer)
                Me("Camera1Index") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property Camera1Position() As Global.System.Drawing.Point
            Get
                Return CType(Me("Camera1Position"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("Camera1Position") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("320, 240")> _
        Public Property Camera1Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("Camera1Size"), Global.System.Drawing.Size)
            End Get
            Set(value As Global.System.Drawing.Size)
                Me("Camera1Size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Camera1Hide() As Boolean
            Get
                Return CType(Me("Camera1Hide"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Camera1Hide") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Camera2Index() As Integer
            Get
                Return CType(Me("Camera2Index"), Integer)
            End Get
            Set(value As Integer)
                Me("Camera2Index") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")> _
        Public Property Camera2Position() As Global.System.Drawing.Point
            Get
                Return CType(Me("Camera2Position"), Global.System.Drawing.Point)
            End Get
            Set(value As Global.System.Drawing.Point)
                Me("Camera2Position") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("320, 240")> _
        Public Property Camera2Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("Camera2Size"), Global.System.Drawing.Size)
            End Get
            Set(value As Global.System.Drawing.Size)
                Me("Camera2Size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Camera2Hide() As Boolean
            Get
                Return CType(Me("Camera2Hide"), Boolean)
            End Get
            Set(value As Boolean)
                Me("Camera2Hide") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.LanteZo.My.MySettings
            Get
                Return Global.LanteZo.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
