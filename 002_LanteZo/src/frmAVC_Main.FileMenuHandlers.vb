' Handles the main controller form's menu commands and window-level events: device reset, flash
' load and save, configuration file load and save, factory defaults, report and adjustment
' windows, a Bluetooth link indicator, and USB unplug detection. Most device commands follow the
' same order: clear PollForData or stop the polling and update timers, call the device routines
' with a WaitTicker(10) pause after each, then turn polling back on. Child windows are opened
' through ShowUiWindow, and its result is stored in windowReturn; tmrSecondaryFormClosing watches
' that value to bring this form back to the front. TotalSeconds is zeroed before and after the
' long operations, and WndProc closes the form when the USB device is removed while USB mode is
' active.
Imports System.Runtime.InteropServices
Partial Public Class frmAVC_Main
    Inherits System.Windows.Forms.Form

#Region "Disable Area X Close  - Reactivate Area X Close  And Destroy Win MSG X View Routine"

    '-------There should always be a Return from a Child window to complete the process to turn this back around  

    ' Global Variables    
    ''' <summary>
    ''' Windows message and event codes compared in WndProc.
    ''' </summary>
    Private Const WM_DEVICECHANGE As Integer = &H219   'similar to WM_QUERYENDSESSION, but for Win Message
    ''' <summary>
    ''' Compared against WParam, not Msg, so WndProc tests it only after the message code has
    ''' matched WM_DEVICECHANGE.
    ''' </summary>
    Private Const DBT_DEVICEREMOVECOMPLETE As Integer = &H8004   '*Win Message Returns When USB is Unplugged

#End Region


#Region "Disable Area X Close  - Reactivate Area X Close  And Destroy Windows Message X View Routine"

    '-------There should always be a Return from a Child window to complete the process to turn this back around

    Private Sub ResetDeviceConfigurationToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ResetDeviceConfigurationToolStripMenuItem.Click

        Const msg As String = "Reset Both The Network Table And the Device ID for this Unit?"
        ' Only a return of 3 runs the reset; any other return skips to the canceled message, and
        ' the form is re-enabled below either way.
        Dim msgReturn = openMessageForm(msg, PublicMessageOptions.YESNO, "Configure Device")
        If msgReturn = 3 Then
            ' The form is disabled and all three timers stopped so that no polling or chart update
            ' is sent to the device while the reset writes are in flight.
            Enabled = False

            tmrPollForActiveData.Enabled = False
            tmrUpdateData.Enabled = False
            tmrUpdateStripChart.Enabled = False
            WaitTicker(10)
            ' v1 and v2 are shared values set just before each write. The loop sends the pairs
            ' ("del", "1") through ("del", "20"), with one WriteAimTotalizer call each and a pause
            ' of 10 between calls.
            For i = 1 To 20 Step 1
                v1 = "del"
                v2 = i.ToString
                WriteAimTotalizer()
                WaitTicker(10)

            Next i
            ' After the twenty entries, the ID write and then the flash write run in that order,
            ' each followed by a pause. Only then are the timers restarted.
            v1 = "127"
            WriteAimAccunetId()
            WaitTicker(10)
            AimFlshWrite()
            WaitTicker(10)
            tmrPollForActiveData.Enabled = True
            tmrUpdateData.Enabled = True
            tmrUpdateStripChart.Enabled = True
        End If
        ' Re-enabled outside the If so the form is usable again whether or not the user confirmed.
        Enabled = True
        If msgReturn = 3 Then openMessageForm("Reset Device AccuNet Configuration Completed", PublicMessageOptions.OKONLY, "Reset Device AccuNet Configuration") _
        Else openMessageForm("Reset Device AccuNet Configuration Canceled", PublicMessageOptions.OKONLY, "Reset Device AccuNet Configuration")
    End Sub

    Private Sub CloseWindowAfterUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles CloseWindowAfterUpdateToolStripMenuItem.Click

    End Sub


    ''' <summary>
    ''' Move stops the timers and stores the new desktop position in ParentLocation. The
    ''' LocationChanged handler below starts them again, so timer work is held off while the
    ''' position changes.
    ''' </summary>
    Private Sub frmAVC_Main_Move(sender As Object, e As EventArgs) Handles MyBase.Move
        tmrPollForActiveData.Stop()
        tmrUpdateData.Stop()
        tmrUpdateStripChart.Stop()
        ParentLocation = Me.DesktopLocation

    End Sub

    ''' <summary>
    ''' Restarts the same three timers that the Move handler stopped.
    ''' </summary>
    Private Sub frmAVC_Main_LocationChanged(sender As Object, e As EventArgs) Handles MyBase.LocationChanged
        tmrPollForActiveData.Start()
        tmrUpdateData.Start()
        tmrUpdateStripChart.Start()

    End Sub

    Private Sub tmrSecondaryFormClosing_Tick(sender As Object, e As EventArgs) Handles tmrSecondaryFormClosing.Tick

        ' windowReturn holds the result of the last ShowUiWindow call. Any value of 0 or more
        ' makes this tick bring the main form to the front once. Resetting it to -1 keeps later
        ' ticks from doing so until another window returns.
        If windowReturn >= 0 Then ' close secondary window by set the condition to -1
            Activate() ' Becomes the active window
            windowReturn = -1
        End If
    End Sub

#End Region

#Region "Load Controller RAM Memory From Flash"

    Private Sub FromTransmitterFlashMemoryToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles FromTransmitterFlashMemoryToolStripMenuItem.Click

        ' TotalSeconds is cleared and the status button turned red before the prompt; both happen
        ' whether or not the load is confirmed.
        TotalSeconds = 0
        tsbComStatus2.BackColor = Color.Red

        Const msg As String = "Load AVC6000 Controller RAM Memory from Flash?"
        Dim msgReturn = openMessageForm(msg, PublicMessageOptions.YESNO, "Load RAM Memory from Flash")
        If msgReturn = 3 Then
            ' Polling is off while the flash status reset and the dirty flag are sent. It is
            ' turned back on below even if the user declined.
            PollForData = False
            flshRest()         'Reset Flash Status Array
            WaitTicker(10)
            flDirty()           'Set Controller Dirty Flag
            WaitTicker(10)
            openMessageForm("Flash Copied")
        End If
        TotalSeconds = 0
        PollForData = True

    End Sub

#End Region

#Region "Load The Controller Configuration From File"

    Private Sub FromFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FromFileToolStripMenuItem.Click

        TotalSeconds = 0
        tsbComStatus2.BackColor = Color.Red
        ' The user is asked about encryption only in debug mode; otherwise UseFileEncryption keeps
        ' whatever value it already had.
        If DebugModeFlag = True Then
            'Determine Whether The File Should Be Encrypted
            Dim msgReturn = openMessageForm("Use Encryption", PublicMessageOptions.YESNO)
            If msgReturn = 3 Then UseFileEncryption = True Else UseFileEncryption = False
        Else

        End If


        ' Cleared so that LoadConfigFromDisk labels the dialog as a restore rather than a clone.
        CloneController = False
        LoadConfigFromDisk()

        Cursor = Cursors.Default
        Cursor = Cursors.Default
        frmSaveLoadConfigurationFile.lblDiskAction.Text = ""

        TotalSeconds = 0

    End Sub

    ''' <summary>
    ''' Shows the shared save/load dialog with a zeroed progress bar and disables this form and
    ''' polling while GARVIDEX_Read_Config_From_Disk runs. It then restores both and hides the
    ''' progress bar. The label text is chosen from CloneController, which callers must set first.
    ''' </summary>
    Private Sub LoadConfigFromDisk()

        If CloneController = True Then
            frmSaveLoadConfigurationFile.lblDiskAction.Text = "Clone Configuration From File"
        Else
            frmSaveLoadConfigurationFile.lblDiskAction.Text = "Restore Configuration From File"
        End If

        Cursor = Cursors.WaitCursor
        ' The SleepX pause happens before the dialog appears, while the wait cursor is showing.
        System.Threading.Thread.Sleep(SleepX)
        frmSaveLoadConfigurationFile.Visible = True
        frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
        frmSaveLoadConfigurationFile.DiskProgressBar.Visible = True
        ' Polling and the form stay disabled for the whole read, so no timer-driven request
        ' reaches the controller until the file contents are loaded.
        PollForData = False
        Enabled = False
        GARVIDEX_Read_Config_From_Disk()
        Enabled = True
        PollForData = True
        Cursor = Cursors.Default
        Cursor = Cursors.Default

        frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
        frmSaveLoadConfigurationFile.DiskProgressBar.Visible = False
        frmSaveLoadConfigurationFile.lblDiskAction.Text = ""


    End Sub

#End Region

#Region "Force Configuration To Controller"

    Private Sub RestoreFactoryDefaultsToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles RestoreFactoryDefaultsToolStripMenuItem.Click
        ' PollForData is cleared around the whole reset and set again after RestoreFactoryDefaults
        ' returns, even when that call has closed the form.
        PollForData = False
        RestoreFactoryDefaults()
        PollForData = True
    End Sub


    ''' <summary>
    ''' Asks for confirmation, then sends flshDflt and flDirty with a pause after each and closes
    ''' this form, because the user must reconnect. Declining only re-enables the form.
    ''' </summary>
    Private Sub RestoreFactoryDefaults()

        Enabled = False

        Const msg As String = "Reset Controller Memory to Factory Default?"
        Dim msgReturn = openMessageForm(msg, PublicMessageOptions.YESNO)
        If msgReturn = 3 Then
            flshDflt()
            WaitTicker(10)
            openMessageForm("Controller Memory Reset to Factory Default", PublicMessageOptions.OKONLY)
            Const msgDebug As String = "You MUST RECONNECT to the controller."
            Dim msgReturnDebug = openMessageForm(msgDebug, PublicMessageOptions.EXCLAMATION, "Controller Communications Disconnected")

            flDirty()
            WaitTicker(10)

            ' The form is re-enabled and closed whichever value the exclamation prompt returns.
            If msgReturnDebug = 1 Then
                Enabled = True
                Close()


            Else
                Enabled = True
                Close()
            End If

        Else
            Enabled = True
        End If
    End Sub


#End Region

#Region "Show Unit ID Window From Device Menu"

    Private Sub ControllerIDToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ControllerIDToolStripMenuItem.Click
        ' The menu item and the address label stay disabled while the identification window is
        ' shown. They are enabled again once ShowUiWindow returns.
        ControllerIDToolStripMenuItem.Enabled = False
        tslAvcAddress2.Enabled = False
        windowReturn = ShowUiWindow("frmAVC_Identification", 0, 0)
        ControllerIDToolStripMenuItem.Enabled = True
        tslAvcAddress2.Enabled = True
    End Sub

#End Region

#Region "Show About Window From Help Menu"

    Private Sub AboutToolStripMenuItem3_Click(sender As Object, e As EventArgs) _
        Handles AboutToolStripMenuItem3.Click

        windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAbout", 0, 0)

    End Sub

#End Region

#Region "Controller Information Menu Structure"

    Private Sub ParametersReportToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ParametersReportToolStripMenuItem.Click

        ' Mode values above 2 pick the page-one report, while 0, 1 or 2 pick the other form. In
        ' debug mode, or with PrintAllPages set, all three report forms are then shown as well, so
        ' the form chosen here appears twice.
        If AVC5_avSet1_Mode > 2 Then
            ShowUiWindow("frmAVC_ConfigFormPg1_8x11", 0, 0)
        Else
            ShowUiWindow("frmAVC_ConfigForm_8x111", 0, 0)
        End If
        If DebugModeFlag Or PrintAllPages Then
            ShowUiWindow("frmAVC_ConfigFormPg1_8x11", 0, 0)
            ShowUiWindow("frmAVC_ConfigFormPg2_8x11", 0, 0)
            ShowUiWindow("frmAVC_ConfigForm_8x111", 0, 0)
        End If

    End Sub

    '------
    Private Sub AirflowMeasurementToolStripMenuItem1_Click(sender As Object, e As EventArgs) _
        Handles AirflowMeasurementToolStripMenuItem1.Click

        ' AVC_AirflowFormIndex is passed as the second argument, where the other windows in this
        ' file pass 0.
        windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAVC_Airflow", AVC_AirflowFormIndex, 0)
    End Sub
    '--
    Private Sub AirflowUnitsToolStripMenuItem1_Click(sender As Object, e As EventArgs) _
        Handles AirflowUnitsToolStripMenuItem1.Click

        windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAVC_UnitsSelect", 0, 0)
    End Sub

    '--------
    Private Sub BACnetCommunicationsToolStripMenuItem2_Click(sender As Object, e As EventArgs) _
        Handles BACnetCommunicationsToolStripMenuItem2.Click

        windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAVC_BACnetCommunicationsTools", 0, 0)
    End Sub

    '--------
    Private Sub VolumeMeasurementAdjustToolStripMenuItem1_Click(sender As Object, e As EventArgs) _
        Handles VolumeMeasurementAdjustToolStripMenuItem1.Click

        windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAVC_CfmAdjust", 0, 0)
    End Sub

    ''' <summary>
    ''' Bound to two menu items, so both open the same velocity adjustment window.
    ''' </summary>
    Private Sub FaceVelocityAdjustToolStripMenuItem1_Click(sender As Object, e As EventArgs) _
        Handles FaceVelocityAdjustToolStripMenuItem1.Click, FaceVelocityAdjustToolStripMenuItem.Click

        windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAVC_VelAdjust", 0, 0)
    End Sub

    '-----
    Private Sub ActuatorFeedbackCalibrationToolStripMenuItem1_Click(sender As Object, e As EventArgs) _
        Handles ActuatorFeedbackCalibrationToolStripMenuItem1.Click

        Const msg As String = "Please complete the Actuator Adaption Routine Now:" & vbCrLf & vbCrLf & "For the Belimo Actuator:" & vbCrLf & "Press the Green Adaption Button on the actuator. Wait for the actuator to complete a full adaption cycle then click OK." & vbCrLf & vbCrLf & "For the Valdarel OEM Actuator:" & vbCrLf & "Turn the Mode Switch arrow to Adp. Wait for the actuator to complete a full adaption cycle then position the arrow to the 2-10R setting. Then click OK." & vbCrLf & vbCrLf & vbCrLf & vbCrLf & _
            "Click the Cancel button to return to the Main Dashboard"
        Dim msgReturn = openMessageForm(msg, PublicMessageOptions.OKCANCEL, "Confirm Actuator Adaption")
        ' Only a return of 1 opens the feedback adjustment window; any other return leaves
        ' windowReturn unchanged.
        If msgReturn = 1 Then
            windowReturn = Mod8_AVCPublicFunctions.ShowUiWindow("frmAVC_ActuatorPositionFeedbackAdjust", 0, 0)
        End If

    End Sub

    Private Sub CloseActiveWindowAfterUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles CloseActiveWindowAfterUpdateToolStripMenuItem.Click
        'Save Configuration For Application Restart
        My.Settings.CloseWindowAfterUpdate = CloseActiveWindowAfterUpdateToolStripMenuItem.Checked

    End Sub

#End Region

#Region "Controller Memory Transfer To Flash Configuration"

    Private Sub ToTransmitterFlashMemoryToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ToTransmitterFlashMemoryToolStripMenuItem.Click

        SaveToFlash()

    End Sub

    ''' <summary>
    ''' Has two paths. With BypassMsgBoxPrompt False, the user confirms and the write is refused
    ''' once the flash write count reaches 9999. With it True, the count is read and the write and
    ''' dirty flag are sent without the prompt or the count test.
    ''' </summary>
    Private Sub SaveToFlash()

        TotalSeconds = 0
        tsbComStatus2.BackColor = Color.Red

        Const msg As String = "Save AVC6000 Controller Memory To Flash?"
        Dim msgReturn As Object

        If BypassMsgBoxPrompt = False Then
            msgReturn = openMessageForm(msg, PublicMessageOptions.YESNO, "Save RAM to FLASH")

            If msgReturn = 3 Then
                PollForData = False
                flshCnt()         'poll the current Flash Write Count to increment for write function
                WaitTicker(10)

                ' FlashCount is read through Val, so "9998" allows the write and "9999" shows the
                ' critical message. A non-numeric value gives 0 and allows the write.
                If Val(FlashCount) < 9999 Then
                    Write_flshWrite()
                    WaitTicker(10)
                    flDirty()           'Set Controller Dirty Flag
                    WaitTicker(10)

                    openMessageForm("Flash Updated")

                Else
                    openMessageForm("The Number Of Controller Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                End If
                PollForData = True
            End If
        Else
            PollForData = False
            flshCnt()         'poll the current Flash Write Count to increment for write function
            WaitTicker(10)
            Write_flshWrite()
            WaitTicker(10)
            flDirty()           'Set Controller Dirty Flag
            WaitTicker(10)

            PollForData = True
        End If

        TotalSeconds = 0
        ' PollForData ends True on every path, including a declined prompt where it was never
        ' cleared.
        PollForData = True

    End Sub

#End Region

#Region "Save The Controller Configuration To File"

    Private Sub ToFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToFileToolStripMenuItem.Click

        TotalSeconds = 0
        tsbComStatus2.BackColor = Color.Red
        ' Val gives 0 for an empty or non-numeric serial number, so those values count as
        ' unconfigured, along with "0".
        If Val(ElecSerialNumber) < 1 Then
            Const msgLoadFromNotConfiguredUnit As String = "The Controller Electronic Serial Number has NOT BEEN configured." & vbNewLine & vbNewLine & "              Please Call the Valdarel Factory For Support."
            Dim msgLoadFromNotConfiguredUnitReturn = openMessageForm(msgLoadFromNotConfiguredUnit, PublicMessageOptions.CRITICAL, "ESN NOT CONFIGURED")
            ' The second prompt replaces the first prompt's return value. A return of 4 abandons
            ' the save; any other return goes on to save with the unconfigured serial number.
            msgLoadFromNotConfiguredUnitReturn = openMessageForm("Are you sure you want to save the Invalid ESN Configuration?", PublicMessageOptions.YESNO, "ESN NOT CONFIGURED")
            If msgLoadFromNotConfiguredUnitReturn = 4 Then
                Exit Sub
            End If
        End If
        If DebugModeFlag = True Then
            'Determine Whether The File Should Be Encrypted
            Dim msgReturn = openMessageForm("Use Encryption", PublicMessageOptions.YESNO)
            If msgReturn = 3 Then UseFileEncryption = True Else UseFileEncryption = False
        End If

        ' The main form stays disabled for the whole save, then is re-enabled and brought back to
        ' the front.
        Enabled = False ' disable the main form


        SaveConfigToDisk("Save The Current Configuration To File")
        Enabled = True
        Activate()  ' Becomes the active window
        TotalSeconds = 0

    End Sub

    ''' <summary>
    ''' Asks with an information prompt, and a return of 1 shows the shared dialog with a zeroed
    ''' progress bar and runs AVC_Save_Config_To_Disk. On every path the progress bar is reset, the
    ''' dialog closed and polling turned back on, so callers need not clean up.
    ''' </summary>
    Private Sub SaveConfigToDisk(PromptMessage)

        Cursor = Cursors.WaitCursor

        Dim msgReturn = openMessageForm(PromptMessage, PublicMessageOptions.INFORMATION, "Save Controller Configuration To File")
        If msgReturn = 1 Then
            PollForData = False
            System.Threading.Thread.Sleep(SleepX)
            frmSaveLoadConfigurationFile.Visible = True
            frmSaveLoadConfigurationFile.Text = "Save Configuration"
            frmSaveLoadConfigurationFile.lblDiskAction.Text = "Save Configuration To File"
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
            frmSaveLoadConfigurationFile.DiskProgressBar.Visible = True

            AVC_Save_Config_To_Disk()
        Else

            Cursor = Cursors.Default
        End If

        Cursor = Cursors.Default
        frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
        frmSaveLoadConfigurationFile.DiskProgressBar.Visible = False
        frmSaveLoadConfigurationFile.lblDiskAction.Text = ""
        frmSaveLoadConfigurationFile.Close()

        PollForData = True

    End Sub

#End Region

#Region "Update The BT Icon"

    Private Sub tmrSignalStrength_Tick(sender As Object, e As EventArgs) Handles tmrSignalStrength.Tick

        ' Elapsed.TotalSeconds is the whole elapsed time in seconds. Closing
        ' needs a nonzero timeout, more than both that timeout and 30 seconds, and the form not
        ' already closing.
        If (BTConnectionIndicator.Elapsed.TotalSeconds > bleRequestsTimeout) And (bleRequestsTimeout <> 0) _
            And BTConnectionIndicator.Elapsed.TotalSeconds > 30 And Not WindowClosing Then

            ' The BLE status on the communications form is cleared before closing, and the timer
            ' is stopped so this branch runs only once.
            frmCommunications.BleUserStatus = False

            tmrSignalStrength.Stop()

            ' DoEvents lets pending window messages run before the form closes.
            Application.DoEvents()
            Me.Close()
        ElseIf (BTConnectionIndicator.Elapsed.TotalSeconds > (bleRequestsTimeout * 0.1)) And Not PollForDataCompleted Then
            btnBTSignal.BackColor = Color.Red

            tmrUpdateData.Stop()
            tmrUpdateStripChart.Stop()

            ' Elapsed.Seconds is only the seconds part of the elapsed time (0 to 59). At 12 s the
            ' button reads "18", and past 30 s the count goes negative.
            btnBTSignal.Text = (30 - BTConnectionIndicator.Elapsed.Seconds).ToString
        ElseIf (BTConnectionIndicator.Elapsed.TotalSeconds > (bleRequestsTimeout * 0.04)) And Not PollForDataCompleted Then

            btnBTSignal.BackColor = Color.Gold

            tmrUpdateData.Start()
            tmrUpdateStripChart.Start()

            btnBTSignal.Text = "BT Signal"

        Else
            btnBTSignal.BackColor = Color.FromArgb(69, 164, 227)

            tmrUpdateData.Start()
            tmrUpdateStripChart.Start()

            btnBTSignal.Text = "BT Signal"

        End If
        Console.WriteLine("BT Connection Indicator watch value: " & BTConnectionIndicator.Elapsed.ToString)

    End Sub

#End Region

#Region "Show System Information Screen "

    Private Sub HardwareStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles HardwareStatusToolStripMenuItem.Click

        OnDeactivate(e)
        Enabled = False
        ' OnDeactivate and OnActivated raise the form's Deactivate and Activated events around the
        ' modal system information dialog, and the form is disabled while that dialog is open.
        frmSystemInfo.ShowDialog()
        Enabled = True
        OnActivated(e)

    End Sub

#End Region

#Region "Load GENERIC Configurationfrom Files"

    Private Sub RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RetrieveGenericConfigurationFilesFromCloudToolStripMenuItem.Click
        saveGenericAVTandAVC6000FilesToDesktop()
    End Sub


    '-----------------------------------------------------------------------------
    Private Sub FileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

#End Region

#Region "Set View Data Throughput Indicator"

    Private Sub ViewDataThroughputIndicatorToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ViewDataThroughputIndicatorToolStripMenuItem.Click

        ' Stores the item's current Checked state in the user settings so that it is kept for a
        ' later run.
        My.Settings.ViewDataThroughputIndicator = ViewDataThroughputIndicatorToolStripMenuItem.Checked

    End Sub

#End Region

#Region "Watch For The USB Transmitter Being Disconnected"

    ' ----------------------------------------------------------------------------------
    ' The WndProc function is called by windows and is used to watch for the
    ' user to disconnect the USB transmitter. 
    ' ---------------------------------------------------------------------------------
    Protected Overrides Sub WndProc(ByRef m As Message)

        ' The removal check is skipped unless the communications form reports USB mode, so device
        ' removals are ignored when USB mode is not active.
        If m.Msg = WM_DEVICECHANGE And frmCommunications.USBUserStatus Then
            If m.WParam.ToInt32() = DBT_DEVICEREMOVECOMPLETE Then
                btnBTSignal.BackColor = Color.Red
                MsgBox("USB Disconnected. Exiting to Communications form.", MsgBoxStyle.Critical, "USB Communication")
                ' All five timers are stopped before Close so that none of them fires during
                ' shutdown.
                tmrPollForActiveData.Stop()
                tmrSecondaryFormClosing.Stop()
                tmrSignalStrength.Stop()
                tmrUpdateData.Stop()
                tmrUpdateStripChart.Stop()
                Application.DoEvents()
                Me.Close()
            End If
        End If
        ' Every message still reaches the graph handler, both video windows and the base WndProc,
        ' including the device-change message after Close. MyBase.WndProc must stay last so
        ' default processing still happens.
        If m.Msg = WM_GRAPHNOTIFY Then HandleGraphEvent()

        ' Each video window receives the message only if that window exists.
        If Not VideoWindow1 Is Nothing Then VideoWindow1.NotifyOwnerMessage(m.HWnd, m.Msg, m.WParam.ToInt32, m.LParam.ToInt32) 'Pass the message to the control...
        If Not VideoWindow2 Is Nothing Then VideoWindow2.NotifyOwnerMessage(m.HWnd, m.Msg, m.WParam.ToInt32, m.LParam.ToInt32) 'Pass the message to the control...

        MyBase.WndProc(m)

    End Sub

#End Region

#Region "Double Click To Reset View"

    Private Sub DEBUGGINGDROPOFFLABEL_DoubleClick(sender As Object, e As EventArgs) Handles DEBUGGINGDROPOFFLABEL1.DoubleClick
        ' Each debug counter label resets to "0" on its own double-click, and lblResetCounters
        ' resets all six at once.
        DEBUGGINGDROPOFFLABEL1.Text = "0"

    End Sub

    Private Sub DEBUGGINGDROPOFFLABEL2_DoubleClick(sender As Object, e As EventArgs) _
        Handles DEBUGGINGDROPOFFLABEL2.DoubleClick
        DEBUGGINGDROPOFFLABEL2.Text = "0"
    End Sub

    Private Sub Label30_DoubleClick(sender As Object, e As EventArgs) Handles lblResetCounters.DoubleClick
        ' Clears all six debug counters together.
        DEBUGGINGDROPOFFLABEL1.Text = "0"
        DEBUGGINGDROPOFFLABEL2.Text = "0"
        DEBUGGINGDROPOFFLABEL3.Text = "0"
        DEBUGGINGDROPOFFLABEL4.Text = "0"
        DEBUGGINGREPORTEDDROPS.Text = "0"
        DEBUGGINGACTUALDROPS.Text = "0"
    End Sub

    Private Sub DEBUGGINGDROPOFFLABEL3_DoubleClick(sender As Object, e As EventArgs) _
        Handles DEBUGGINGDROPOFFLABEL3.DoubleClick
        DEBUGGINGDROPOFFLABEL3.Text = "0"
    End Sub

    Private Sub DEBUGGINGDROPOFFLABEL4_DoubleClick(sender As Object, e As EventArgs) _
        Handles DEBUGGINGDROPOFFLABEL4.DoubleClick
        DEBUGGINGDROPOFFLABEL4.Text = "0"
    End Sub

    Private Sub DEBUGGINGREPORTEDDROPS_DoubleClick(sender As Object, e As EventArgs) _
        Handles DEBUGGINGREPORTEDDROPS.DoubleClick
        DEBUGGINGREPORTEDDROPS.Text = "0"
    End Sub

    Private Sub DEBUGGINGACTUALDROPS_DoubleClick(sender As Object, e As EventArgs) _
        Handles DEBUGGINGACTUALDROPS.DoubleClick
        DEBUGGINGACTUALDROPS.Text = "0"
    End Sub

#End Region

#Region "New test Printing to Standardize printing"

    '--------------------------------------------------
    'Debug Button to test printing routines

    Private Sub TestPrintToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles TestPrintToolStripMenuItem.Click
        ' PollForData is cleared here and is not set again in this handler.
        PollForData = False
        Mod8_AVCPublicFunctions.ShowUiWindow("frmViewControllerParameters", 0, 0)
    End Sub

#End Region


End Class
