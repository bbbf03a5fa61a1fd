' Handles form-level events for the converter window and declares the WithEvents controls behind
' the AVC6 VAV airflow alarm fields, the AVC6 energy consumption alarm tab, the AVC5 and AVC6
' flPid priority boxes, the sash dimension unit labels and three menu items. Each time the form is
' activated, it runs activateCheckOptions, forces the linear UI unit setting to "Inch" and then
' calls setSashUnits. Closing the form hands off to restartOnClose unless the shared progRestart
' flag is set. The sync-pages checkbox writes its state straight into application settings on
' every change.
Partial Public Class frmAVCConverter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These text boxes hold the third VAV configuration's setpoint, minimum volume and CFM alarm
    ''' values. Because they are declared WithEvents, Handles clauses anywhere in the partial class
    ''' can attach to them.
    ''' </summary>
    Friend WithEvents tbAVC6_vavCfg3Setpoint As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmMinVol As System.Windows.Forms.TextBox
    Friend WithEvents Label1340 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3CfmAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label1341 As System.Windows.Forms.Label
    Friend WithEvents Label1342 As System.Windows.Forms.Label
    Friend WithEvents Label1343 As System.Windows.Forms.Label
    Friend WithEvents Label1344 As System.Windows.Forms.Label
    Friend WithEvents Label1345 As System.Windows.Forms.Label
    Friend WithEvents Label1346 As System.Windows.Forms.Label
    Friend WithEvents Label1347 As System.Windows.Forms.Label
    Friend WithEvents Label1348 As System.Windows.Forms.Label
    Friend WithEvents Label1349 As System.Windows.Forms.Label
    Friend WithEvents Label1350 As System.Windows.Forms.Label
    Friend WithEvents Label1351 As System.Windows.Forms.Label
    Friend WithEvents Label1352 As System.Windows.Forms.Label
    Friend WithEvents Label1353 As System.Windows.Forms.Label
    Friend WithEvents Label1354 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_vavCfg3CfmAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmAlarmLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmAlarmUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmAlarmEnable As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmDevAlarmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmDevAlarmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_vavCfg3CfmDevAlarmLowerLimit As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The energy consumption alarm tab page, together with the text boxes that follow it, which
    ''' hold that alarm's delays, sash trigger, presence state, digital input, enable flag and
    ''' state.
    ''' </summary>
    Friend WithEvents tpAVC6_EnrgConsAlrm As System.Windows.Forms.TabPage
    Friend WithEvents tbAVC6_EnrgConsAlrmOutDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_EnrgConsAlrmInDelay As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_EnrgConsAlrmSashMaxOpenTrigger As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_EnrgConsAlrmPresenceDetectedState As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_EnrgConsAlrmSensorDigitalInput As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_EnrgConsAlrmEnabled As System.Windows.Forms.TextBox
    Friend WithEvents tbAVC6_EnrgConsAlrmState As System.Windows.Forms.TextBox
    Friend WithEvents Label1383 As System.Windows.Forms.Label
    Friend WithEvents Label1384 As System.Windows.Forms.Label
    Friend WithEvents Label1385 As System.Windows.Forms.Label
    Friend WithEvents Label1386 As System.Windows.Forms.Label
    Friend WithEvents Label1387 As System.Windows.Forms.Label
    Friend WithEvents Label1388 As System.Windows.Forms.Label
    Friend WithEvents Label1389 As System.Windows.Forms.Label
    Friend WithEvents Label1390 As System.Windows.Forms.Label
    Friend WithEvents Label1391 As System.Windows.Forms.Label
    Friend WithEvents Label1392 As System.Windows.Forms.Label
    Friend WithEvents Label1393 As System.Windows.Forms.Label
    Friend WithEvents Label1394 As System.Windows.Forms.Label
    Friend WithEvents Label1395 As System.Windows.Forms.Label
    Friend WithEvents Label1396 As System.Windows.Forms.Label
    Friend WithEvents Label722 As System.Windows.Forms.Label
    ''' <summary>
    ''' The AVC5 and AVC6 forms each get their own flPid_BacPrioLvl box, so a change to one model's
    ''' value leaves the other untouched.
    ''' </summary>
    Friend WithEvents tbAVC5_flPid_BacPrioLvl As System.Windows.Forms.TextBox
    Friend WithEvents Label715 As System.Windows.Forms.Label
    Friend WithEvents Label1512 As System.Windows.Forms.Label
    Friend WithEvents tbAVC6_flPid_BacPrioLvl As System.Windows.Forms.TextBox
    Friend WithEvents Label1539 As System.Windows.Forms.Label
    ''' <summary>
    ''' These labels sit beside the sash and slot dimension fields, six for AVC5 and six for AVC6,
    ''' and show the unit of each dimension.
    ''' </summary>
    Friend WithEvents lblAVC5_MaxHorzSashHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC5_MaxHorzSashWidthUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC5_BypassSlotHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC5_AirfoilSlotHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC5_MaxVertSashHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC5_MaxVertSashWidthUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC6_MaxHorzSashHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC6_MaxHorzSashWidthUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC6_BypassSlotHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC6_AirfoilSlotHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC6_MaxVertSashHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblAVC6_MaxVertSashWidthUnits As System.Windows.Forms.Label
    ''' <summary>
    ''' These menu items are declared WithEvents, but none of them is handled in this part of the
    ''' class.
    ''' </summary>
    Friend WithEvents ConfigurationSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Activated fires on every return of focus to this window, not just the first time, so all
    ''' three steps repeat each time.
    ''' </summary>
    Private Sub frmAVCConverter_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Call activateCheckOptions(Me)
        ' The unit is written before setSashUnits runs, so any use that call makes of
        ' LinearUiUnits sees "Inch" whatever value was stored before.
        My.Settings.LinearUiUnits = "Inch"
        Call setSashUnits(Me)
    End Sub

    ''' <summary>
    ''' progRestart is state shared outside this class. When it is True, the close goes ahead
    ''' without calling restartOnClose.
    ''' </summary>
    Private Sub frmAVCConverter_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If progRestart = False Then
            ' Passing e gives restartOnClose access to e.Cancel and e.CloseReason for this close.
            Call restartOnClose(e)
        End If
    End Sub

    Private Sub cbSyncPages_CheckedChanged(sender As Object, e As EventArgs) Handles cbSyncPages.CheckedChanged
        ' The setting tracks every toggle of the checkbox. If the box is three-state, it can also
        ' take the Indeterminate value, not just Checked or Unchecked.
        My.Settings.SyncPages = cbSyncPages.CheckState
    End Sub

    Private Sub frmAVCConverter_Leave(sender As Object, e As EventArgs) Handles Me.Leave
    End Sub
End Class
