Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    '************************************************************
    '*
    '*                  TRANSFER UPDATED FLASH DATA TO
    '*                      CONTROLLER NON VOLATILE
    '*
    '************************************************************
    Sub SaveToFlash()

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0
        tssl1CommStatus.BackColor = Color.OldLace


        Dim MyMessageText As String
        ' GARVIDEXFirmwareTest only picks the model name in the prompt. The command sequence is the
        ' same for both models.
        If Not GARVIDEXFirmwareTest() Then
            MyMessageText = "Save GARVIDEX3000 Transmitter Memory To Flash?"
        Else
            MyMessageText = "Save GARVIDEX6000 Transmitter Memory To Flash?"
        End If


        If BypassMsgBoxPrompt = False Then
            Dim MessageResponse As Object = (openMessageForm(MyMessageText, PublicMessageOptions.YESNO, "Save RAM to FLASH"))
            ' Only a response of 3 from openMessageForm goes on with the flash write. Any other
            ' response skips straight to the common tail, where polling is switched back on.
            If MessageResponse = 3 Then

                PollForData = False
                flshCnt()
                WaitTicker(10)
                ' Val returns 0 for text it cannot read as a number, so an unreadable FlashCount
                ' passes this check. The write is refused only when the count reads as 9999 or
                ' more.
                If Val(FlashCount) < 9999 Then
                    'SEND SAVE TO FLASH COMMAND
                    Write_flshWrite()

                    'DISPLAY FLASH DIRTY LED INDICATOR
                    WaitTicker(10)
                    flDirty()
                    WaitTicker(10)
                    openMessageForm("Flash Updated", Nothing, "")
                Else
                    openMessageForm("The Number Of Transmitter Flash Writes Has Been Exceeded", PublicMessageOptions.CRITICAL, "FLASH WRITES EXCEEDED")
                End If

                ' Polling is restored inside the accepted branch, and again at the end of the
                ' method, so it is back on whether or not the user agreed.
                PollForData = True
            End If
        Else 'Executed from completed startup screen
            ' This path runs the same read, write and dirty-flag sequence as the prompted path. It
            ' shows no prompt and does not check FlashCount against the 9999 limit.
            PollForData = False
            flshCnt()
            WaitTicker(10)
            'SEND SAVE TO FLASH COMMAND
            Write_flshWrite()

            'DISPLAY FLASH DIRTY LED INDICATOR
            WaitTicker(10)
            flDirty()
            WaitTicker(10)
            PollForData = True
        End If

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0
        ' This runs on every path, so polling is always on when SaveToFlash returns.
        PollForData = True
    End Sub

    Private Sub lblUpdateFlash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUpdateFlash.Click
        SaveToFlash()
    End Sub

    Private Sub EXITToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EXITToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub FromControllerFlashMemoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromControllerFlashMemoryToolStripMenuItem.Click
        LoadFromFlash()
    End Sub

    Sub LoadFromFlash()

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0

        tssl1CommStatus.BackColor = Color.OldLace


        Dim MyMessageText As String
        If Not GARVIDEXFirmwareTest() Then
            MyMessageText = "Load GARVIDEX3000 Transmitter RAM Memory from Flash?"
        Else
            MyMessageText = "Load GARVIDEX6000 Transmitter RAM Memory from Flash?"
        End If

        Dim MessageResponse = openMessageForm(MyMessageText, PublicMessageOptions.YESNO, "Load RAM Memory from Flash")
        If MessageResponse = 3 Then

            PollForData = False
            flshRest()
            WaitTicker(10)
            flDirty()
            WaitTicker(10)

            openMessageForm("Flash Copied", Nothing, "")
        End If

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0
        ' Polling is switched back on even when the user declines the load, because this line sits
        ' outside the If block.
        PollForData = True
    End Sub

    Sub RestoreFactoryDefaults()

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0

        tssl1CommStatus.BackColor = Color.OldLace


        Dim MyMessageText As String
        MyMessageText = "RESTORE FACTORY DEFAULT SETTINGS" & vbNewLine & vbNewLine
        MyMessageText = MyMessageText & "The function will reset the transmitter configuration" & vbNewLine
        MyMessageText = MyMessageText & "back to the original settings as shipped from the factory." & vbNewLine
        MyMessageText = MyMessageText & "Current configuration settings will be replaced."

        Dim MessageResponse = openMessageForm(MyMessageText, PublicMessageOptions.OKCANCEL, "Restore Factory Default Settings")

        ' This prompt uses OKCANCEL, so the response is compared with DialogResult.OK rather than
        ' the value 3 used by the yes/no prompts.
        If MessageResponse = DialogResult.OK Then
            ' PollForData is left as it is here, unlike the flash save and load, so polling can
            ' run while the default restore is sent.
            flshDflt()
            WaitTicker(10)

            openMessageForm("Transmitter Restored To Factory Settings Complete", Nothing, "")

        Else
            openMessageForm("Factory Restore Canceled", Nothing, "")

        End If

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0

    End Sub

    Private Sub frmMain_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
        FormIsResizing = True
    End Sub

    Private Sub frmMain_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        FormIsResizing = False
    End Sub


    '**************************************************************
    '* Filename: ToComputerDiskFileToolStripMenuItem_Click
    '*
    '* Arguments: sender As System.Object       EVENT TRIGGERED
    '*            e As System.EventArgs         CONTROL USED TO START EVENT
    '* Returns: 
    '* Description: Executed when user selects the menu item on the top of 
    '*               the main screen. Menu item writes the current
    '*               configuration to the local computer hard drive.
    '**************************************************************
    Private Sub ToComputerDiskFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToComputerDiskFileToolStripMenuItem.Click


        TotalSeconds = 0

        tssl1CommStatus.BackColor = Color.OldLace

        '****************************************************************
        '* WRITE CONFIGURATION TO HARD DRIVE
        '****************************************************************

        If Val(ElecSerialNumber) < 1 Then
            Dim Message = "The Controller Electronic Serial Number has NOT BEEN configured." & vbNewLine & vbNewLine
            Message &= "              Please Call the Valdarel Factory For Support."
            ' This response is overwritten by the yes/no prompt below, so the critical message
            ' only informs.
            Dim MessageResponse As Object = openMessageForm(Message, PublicMessageOptions.CRITICAL, "ESN NOT CONFIGURED")
            MessageResponse = openMessageForm("Are you sure you want to save the Invalid ESN Configuration?", PublicMessageOptions.YESNO, "ESN NOT CONFIGURED")
            ' Only a response of 4 stops the save. Any other answer goes on to write a file that
            ' holds the unconfigured serial number.
            If MessageResponse = 4 Then
                Exit Sub
            End If
        End If


        If DebugModeFlag Then 'Set by User

            ' The encryption choice is asked only in debug mode. Otherwise UseFileEncryption keeps
            ' whatever value it already had.
            Dim Input As Object = openMessageForm("Use Encryption", PublicMessageOptions.YESNO, "")
            If Input = 3 Then
                UseFileEncryption = True
            Else
                UseFileEncryption = False
            End If

        End If

        'WRITE CONFIGURATION TO HARD DRIVE
        SaveConfigToDisk("Save The Current Configuration To File")

        TotalSeconds = 0

    End Sub

    '**************************************************************
    '* Filename: SaveConfigToDisk
    '*
    '* Arguments: PromptMessage As String - Message prompt at the frmSaveLoadConfigurationFile
    '* Returns: NA
    '* Description: Function sets up the look of the form frmSaveLoadConfigurationFile
    '*              and then kicks off code that is used to save a configuration file
    '*              to the PC.
    '*
    '**************************************************************
    Sub SaveConfigToDisk(ByVal PromptMessage)

        Me.Cursor = Cursors.WaitCursor

        Dim MessageResponse As Object = (openMessageForm(PromptMessage, PublicMessageOptions.INFORMATION, "Save Controller Configuration To File"))
        If MessageResponse = DialogResult.OK Then
            PollForData = False
            ' Thread.Sleep blocks the UI thread for SleepX before the save form is shown.
            System.Threading.Thread.Sleep(SleepX)
            frmSaveLoadConfigurationFile.Visible = True
            frmSaveLoadConfigurationFile.Text = "Save Configuration"
            frmSaveLoadConfigurationFile.lblDiskAction.Text = "Save Configuration To File"
            frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
            frmSaveLoadConfigurationFile.DiskProgressBar.Visible = True


            Save_Config_To_Disk()

        Else
            Me.Cursor = Cursors.Default
        End If

        ' This runs on both paths. The cursor is reset and the save form is cleared and closed
        ' whether the save ran or the prompt was declined.
        Me.Cursor = Cursors.Default

        frmSaveLoadConfigurationFile.DiskProgressBar.Value = 0
        frmSaveLoadConfigurationFile.DiskProgressBar.Visible = False
        frmSaveLoadConfigurationFile.lblDiskAction.Text = ""
        frmSaveLoadConfigurationFile.Close()

        PollForData = True

    End Sub

    Private Sub FromComputerDiskFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromComputerDiskFileToolStripMenuItem.Click
        InitiateLoadFromDisk()
    End Sub

    '**************************************************************
    '* Filename: InitiateLoadFromDisk
    '*
    '* Arguments: NA
    '* Returns: NA
    '* Description: Function that is the precursor to LoadConfigFromDisk() subroutine
    '*
    '**************************************************************
    Sub InitiateLoadFromDisk()

        Dim Input As Object

        'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
        TotalSeconds = 0

        tssl1CommStatus.BackColor = Color.OldLace

        '****************************************************************
        '* READ CONFIGURATION FROM HARD DRIVE
        '****************************************************************


        If DebugModeFlag Then

            ' This is the same debug-only choice as for saving. Outside debug mode the current
            ' UseFileEncryption value is used for the load.
            Input = openMessageForm("Use Encryption", PublicMessageOptions.YESNO, "")
            If Input = 3 Then
                UseFileEncryption = True
            Else
                UseFileEncryption = False
            End If
        End If

        ' Clearing CloneController makes LoadConfigFromDisk label the action "Restore" rather than
        ' "Clone".
        CloneController = False

        LoadConfigFromDisk()


        Cursor = Cursors.Default

        Cursor = Cursors.Default
        frmSaveLoadConfigurationFile.lblDiskAction.Text = ""

        TotalSeconds = 0

    End Sub

    '**************************************************************
    '* Filename: LoadConfigFromDisk
    '*
    '* Arguments: NA
    '* Returns: NA
    '* Description: Function sets up the look of the form frmSaveLoadConfigurationFile
    '*              and then kicks off code that is used to load a configuration file
    '*              to the transmitter. Configuration file came from this software 
    '*              package previously run on the transmitter
    '*
    '**************************************************************
    Sub LoadConfigFromDisk()

        With frmSaveLoadConfigurationFile
            If CloneController Then
                .lblDiskAction.Text = "Clone Configuration From File"
            Else
                .lblDiskAction.Text = "Restore Configuration From File"
            End If

            Cursor = Cursors.WaitCursor
            ' This sleep blocks the UI thread before the load form is shown.
            System.Threading.Thread.Sleep(SleepX)
            .Visible = True
            .DiskProgressBar.Value = 0
            .DiskProgressBar.Visible = True


            GARVIDEX_Read_Config_From_Disk()

            Cursor = Cursors.Default

            Cursor = Cursors.Default
            ' The progress bar and label are reset after the read returns. The form itself is left
            ' open, unlike after a save.
            .DiskProgressBar.Value = 0
            .DiskProgressBar.Visible = False
            .lblDiskAction.Text = ""
        End With

    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' All three timers are stopped before the modal dialog opens. ShowDialog keeps pumping
        ' messages, so without this the poll, display and flash ticks would keep running behind
        ' the dialog. They are turned back on only after it closes.
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        Call frmAbout.ShowDialog()
        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    '*************************************************************
    '* Filename: DisplayCommDataToolStripMenuItem_Click
    '*
    '* Arguments: sender As System.Object 
    '*            e As System.EventArgs  
    '* Returns: NA
    '* Description: This menu item toggles display of the 
    '*              communications counter on the bottom of the screen.
    '*
    '*************************************************************
    Private Sub DisplayCommDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayCommDataToolStripMenuItem.Click


        DisplayCommDataToolStripMenuItem.Checked = DisplayCommDataToolStripMenuItem.Checked

        tssCommTxCounter.Visible = DisplayCommDataToolStripMenuItem.Checked
        tssCommErrorCounter.Visible = DisplayCommDataToolStripMenuItem.Checked
        ' The choice is saved in the settings so the counters keep the same visibility next time.
        My.Settings.DisplayCommDataCounter = DisplayCommDataToolStripMenuItem.Checked


    End Sub


    Private Sub HexDecBinCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HexDecBinCalculatorToolStripMenuItem.Click

        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False

        WaitTicker(10)


        Me.Enabled = False
        FrmHexDecBinCalculator.ShowDialog()
        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    Private Sub DownloadCurrentVTG3FirmwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadCurrentVTG3FirmwareToolStripMenuItem.Click
    End Sub

    '***************************************************************
    '* Filename: CloseWindowAfterUpdatesToolStripMenuItem_Click
    '*
    '* Arguments: sender
    '*            e As System.EventArgs
    '* Returns: NA
    '* Description: This subroutine stores the check state of the
    '*              menu item. It determines if the form is kept
    '*              open after settings are updated.
    '*---------------------------------------------------------------
    Private Sub CloseWindowAfterUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseWindowAfterUpdatesToolStripMenuItem.Click


        ' This is a late-bound call on sender. It stores the menu item's CheckState, and
        ' frmMain_Load reads the setting back into Checked.
        My.Settings.CloseWindowAfterUpdate = sender.checkstate


    End Sub

    Private Sub GaugeAnalogOutput1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
            TotalSeconds = 0

            tssl1CommStatus.BackColor = Color.OldLace

            Me.Enabled = False
            Call frmConfigAnalogOutput1.ShowDialog()
            Me.Enabled = True

            'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
            TotalSeconds = 0
        Catch ex As Exception
            If DebugModeFlag Then


                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ' The flag is set before Application.Exit, so it is already true while the
                    ' forms close. End then stops the process at once.
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If
            ' This flag is separate from DebugModeFlag. When neither flag is set, the exception is
            ' caught and nothing is shown.
            If DebugModeVFlag Then
                MsgBox(ex.Message, MsgBoxStyle.OkOnly) 'Message from page class
                MsgBox(ex.StackTrace, MsgBoxStyle.OkOnly) 'Line number error occurs
            End If
        End Try

    End Sub

    Private Sub GaugeAnalogOutput1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
            TotalSeconds = 0

            tssl1CommStatus.BackColor = Color.OldLace

            Me.Enabled = False
            Call frmConfigAnalogOutput1.ShowDialog()
            Me.Enabled = True

            'SET CAROUSEL SWITCHES TO ZERO AND FORCE USER TO SELECT
            TotalSeconds = 0
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "ERROR")

                MessageResponse = MsgBox("Force EXIT?", MsgBoxStyle.YesNo, "OOPS! Something went wrong")
                If MessageResponse = MsgBoxResult.Yes Then
                    ForceCloseFromMainUI = True
                    Application.Exit()
                    End
                End If

            End If
            If DebugModeVFlag Then
                MsgBox(ex.Message, MsgBoxStyle.OkOnly) 'Message from page class
                MsgBox(ex.StackTrace, MsgBoxStyle.OkOnly) 'Line number error occurs
            End If
        End Try

    End Sub

    '*************************************************************
    '* Filename: frmMain_Load
    '*
    '* Arguments: sender As System.Object  
    '*            e As System.EventArgs
    '* Returns: 
    '* Description: Executes when the form is loaded.
    '*              1) Sets the title of the form with the transmitter type message
    '*              2) Hides an invisible/used panel
    '*              3) Determines the type of transmitter and adjusts for Bluetooth
    '*              4) Records the location of the screen
    '*
    '*
    '*************************************************************
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The desktop location is recorded before any transmitter reads take place.
        ParentLocation = Me.DesktopLocation

        'TRY READING THE TRANSMITTER FOR DEVICE NAME
        GetFirmwareVersion()
        WaitTicker(10)

        'DISPLAY FORM DEPENDING ON GARVIDEX4000 OR GARVIDEX3000/6000
        RetrieveToolStripMenuItem.Visible = False

        ' The GARVIDEX4000 check comes before the firmware test, so an GARVIDEX4000 never gets the GARVIDEX6000
        ' title or the Retrieve menu item. The Bluetooth block below still depends only on
        ' GARVIDEXFirmwareTest.
        If DeviceType = "GARVIDEX4000" Then
            Text = "GARVIDEX4000 Insight"
            PictureBox1.Image = My.Resources.GARVIDEX4
            pnlGARVIDEX2.Hide()

        ElseIf GARVIDEXFirmwareTest() Then
            Text = "GARVIDEX6000 Insight"
            PictureBox1.Image = My.Resources.GARVIDEX6
            RetrieveToolStripMenuItem.Visible = True
        Else
            Text = "GARVIDEX3000 Insight"
            PictureBox1.Image = My.Resources.GARVIDEX3
        End If

        'UPDATE SYSTEM STATUS SCREEN BLUETOOTH INFO

        If GARVIDEXFirmwareTest() Then

            lblBluetoothConnected.Visible = True
            ledBluetoothConnectedBlack.Visible = True

            ledBluetoothConnectedGreen.Visible = True
            ledBluetoothConnectedRed.Visible = True
            ' The group box is 139 pixels high here and 117 in the other branch. The extra 22
            ' pixels hold the Bluetooth label and its LEDs.
            gbSystemStatus.Size = New System.Drawing.Point(148, 139)
            If frmCommunications.BleUserStatus Then
                tssl1CommStatus.Text = "Bluetooth"
            Else
                tssl1CommStatus.Text = "USB"
            End If
        Else
            lblBluetoothConnected.Visible = False
            ledBluetoothConnectedBlack.Visible = False

            ledBluetoothConnectedGreen.Visible = False
            ledBluetoothConnectedRed.Visible = False
            gbSystemStatus.Size = New System.Drawing.Point(148, 117)
        End If

        'DETERMINE IF THE WINDOWS MENU CLOSES AFTER UPDATES ARE MADE
        CloseWindowAfterUpdatesToolStripMenuItem.Checked = My.Settings.CloseWindowAfterUpdate

        'FORCE PROGRAM TO LOAD DATA INTO SENSOR SCREEN VARIABLES
        PollForData = False

        '********  INITIAL STATUS *******************************************
        'REFRESH ANALOG OUTPUT VARIABLES 
        aoCfg()
        WaitTicker(10)

        '*****************************************************************
        '* Filename: 
        '*
        '* Arguments: 
        '* Returns: 
        '* Description: SUBROUTINE COLLECTS THE VALUES ASSIGNED TO THE SCALING
        '* SWITCHES AND DISPLAYES THEM ON THE FRONT PANEL. THE SCALING SWITCH IS
        '* TRACKED TO ENSURE THE SAME SENSOR VARIABLE IS DISPLAYED AFTER THE UNIT
        '* IS POWERED UP.
        '*****************************************************************
        'TRANSMITTER INPUT SCALING SWITCHES AND SENSOR VALUE RETURNED
        aoScale()
        WaitTicker(10)

        '* SYSTEM INFO FROM CONTROLLER
        sysInfo1GARVIDEX()
        WaitTicker(10)


        'GET ID NUMBER
        AimAccunetId()
        WaitTicker(10)

        'GET TAG NUMBER
        tagString()
        WaitTicker(10)

        PollForData = True

        ' The connection progress bar on the communications form is reset once startup polling has
        ' begun.
        frmCommunications.pbAVCConnect.Value = 0

        '* ENABLE/DISABLE MENU OPTIONS BASE ON EQUIPMENT PRESENT
        gaugeOutputAccuNetAirflow.Enabled = AccunetBoardStatus

        ' This is set after tagString(), so it shows the tag read during this load.
        lblValveTag.Text = DevTagString

        ' Timer.Interval is in milliseconds, so an interval of 250 shows as "Rate: 250".
        ttsl1ScanRate.Text = "Rate: " & tmrPollForActiveData.Interval

    End Sub


    Private Sub FiltersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiltersToolStripMenuItem.Click
        ' Only PollForData is cleared here. The three timers keep ticking while the filters dialog
        ' is open.
        PollForData = False
        Me.Enabled = False
        Call frmFilters.ShowDialog()
        Me.Enabled = True
        PollForData = True
    End Sub

    Private Sub AirflowMeasurementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirflowMeasurementToolStripMenuItem.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        Call frmAirflow.ShowDialog()
        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True

    End Sub

    Private Sub CommunicationsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationsToolStripMenuItem1.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        ' Show returns at once, so this form is enabled again while the communications window is
        ' still open. The three timers stay off once it has opened.
        frmCommunications.Show()
        frmCommunications.BringToFront()
        Me.Enabled = True
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
    End Sub

    Private Sub SystemInfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInfoToolStripMenuItem1.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False
        WaitTicker(10)
        Me.Enabled = False
        Call frmSystemInfo.ShowDialog()
        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True
    End Sub

    '*************************************************************
    '* Filename: TransmitterIdentificationToolStripMenuItem_Click
    '*
    '* Arguments: sender As System.Object   THE CONTROL THAT GAVE THIS EVENT
    '*            e As System.EventArgs     TYPE OF EVENT TRIGERRED
    '* Returns: NA
    '* Description: The menu item was selected to bring up the transmitter
    '*              identification form.
    '*
    '*************************************************************
    Private Sub TransmitterIdentificationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransmitterIdentificationToolStripMenuItem1.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False

        WaitTicker(10)
        Me.Enabled = False
        Call frmTransmitterIdentification.ShowDialog()
        If IsDisposed Then Exit Sub
        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True

    End Sub

    Private Sub AllParametersToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllParametersToolStripMenuItem2.Click
        tmrPollForActiveData.Enabled = False
        tmrUpdateDisplayData.Enabled = False
        tmrCommFlash.Enabled = False

        WaitTicker(10)
        Me.Enabled = False
        Call frmViewAll.ShowDialog()
        Me.Enabled = True
        tmrPollForActiveData.Enabled = True
        tmrUpdateDisplayData.Enabled = True
        tmrCommFlash.Enabled = True

    End Sub

End Class
