' Holds the communications form's shared state flags and stopwatch, a constructor that builds the
' designer controls, and Dispose cleanup of designer components.
Imports System.Runtime.InteropServices
Imports NationalInstruments.UI
Imports NationalInstruments.UI.WindowsForms
Imports System.Security.Permissions
Partial Public Class frmCommunications
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim ReleaseType = "(Not Deployed)"
    Dim ScanRssi As Single = -63
    Public BleUserStatus As Boolean = False, USBUserStatus As Boolean = False
    Public mainClosing As Boolean = False
    Dim BTstopwatch As New System.Diagnostics.Stopwatch
    Public UserBTDisconnect As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and skipped when none were
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally makes base form disposal happen even if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
