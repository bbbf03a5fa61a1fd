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
         Global.System.Configuration.DefaultSettingValueAttribute("-1")> _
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
         Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property SyncPages() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("SyncPages"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(value As Global.System.Windows.Forms.CheckState)
                Me("SyncPages") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Checked")> _
        Public Property EncryptOutputFile() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("EncryptOutputFile"), Global.System.Windows.Forms.CheckState)
            End Get
            Set(value As Global.System.Windows.Forms.CheckState)
                Me("EncryptOutputFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Inch")> _
        Public Property LinearUiUnits() As String
            Get
                Return CType(Me("LinearUiUnits"), String)
            End Get
            Set(value As String)
                Me("LinearUiUnits") = value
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
        Public Property CloneFile() As Boolean
            Get
                Return CType(Me("CloneFile"), Boolean)
            End Get
            Set(value As Boolean)
                Me("CloneFile") = value
            End Set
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
        Public Property LaunchCount() As Integer
            Get
                Return CType(Me("LaunchCount"), Integer)
            End Get
            Set(value As Integer)
                Me("LaunchCount") = value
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
        Friend ReadOnly Property Settings() As Global.TorvaTia.My.MySettings
            Get
                Return Global.TorvaTia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
