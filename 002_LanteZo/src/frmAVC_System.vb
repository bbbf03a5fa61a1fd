''' <summary>
''' Windows form that manages a connected controller's memory. It commits RAM to flash, restores
''' from flash or factory defaults, saves and loads configuration files on disk, prints
''' configuration sheets, and runs a guided firmware update. Button handlers disable the form or its
''' group boxes, call shared module routines that talk to the controller, pause with WaitTicker,
''' then restore the UI. The firmware update starts in cmdReFlashController_Click, which saves the
''' current and factory configurations and passes the chosen hex file to
''' GenerateFlashMagicCommandString. That method closes the serial port, runs an external flashing
''' tool, reopens the port, reloads and commits both configurations, then closes frmCommunications.
''' Shared flags such as DeviceAvailable, AutopollEnable, CloneController and PwUpdateController
''' decide which branch each handler takes.
''' </summary>
Public Class frmAVC_System

    ''' <summary>
    ''' Only ever cleared in this class, in frmSystem_FormClosing; no code here sets it to True.
    ''' </summary>
    Private ReFlashComplete As Boolean = False
    ''' <summary>
    ''' True from frmSystem_Load until frmSystem_FormClosing; it is public so code outside the form
    ''' can tell whether it is open.
    ''' </summary>
    Public SystemOpen As Boolean = False

    Private Sub cmdSaveAllParms_Click(sender As Object, e As EventArgs) Handles cmdSaveAllParms.Click
        Dim Response As String = "*"
        Dim RemainingWrites As Integer
        ' Flash-write counting applies only at or above this firmware level; below it Response is
        ' just "N/A" and the save goes ahead with no write-limit check.
        If Val(FirmwareLevelTest) >= 5001002002.0# Then
            ' Example: MaxFlashWrites 100 and FlashCount 97 give 3 remaining writes and Response
            ' "3"; FlashCount 100 or more gives a remaining count below 1, Response "0", and the
            ' check below stops the save.
            RemainingWrites = MaxFlashWrites - FlashCount
            If RemainingWrites < 1 Then
                Response = "0"
            Else
                Response = RemainingWrites.ToString
            End If
            ' Stops before any question is asked once the counter reaches the maximum, so the form
            ' is never disabled on this path.
            If FlashCount >= MaxFlashWrites Then
                openMessageForm("Maximum Writes to Flash Exceeded", PublicMessageOptions.CRITICAL, "")
                Exit Sub
            End If
        Else
            Response = "N/A"
        End If

        ' The form stays disabled while the modal question and the flash commands run, and is
        ' re-enabled at the end whatever the answer.
        Me.Enabled = False

        Dim AnswerToQuestion
        AnswerToQuestion = openMessageForm("Save Controller Memory to Flash", PublicMessageOptions.YESNO, "Save RAM To Flash") 'ver 7.3.2
        ' Only the return value 3 from openMessageForm triggers the commit; any other answer falls
        ' through and re-enables the form.
        If AnswerToQuestion = 3 Then
            Write_flshWrite()
            WaitTicker(10)
            ' Cleared only after the write command has been sent and the settle wait has passed.
            NeedToCommitToFlash = False
            openMessageForm("Controller Memory Saved to Flash", PublicMessageOptions.OKONLY, "")
            ' The same flDirty-then-WaitTicker pairing precedes the flashDirty test in
            ' frmSystem_Activated, which colours cmdSaveAllParms.
            flDirty()
            WaitTicker(10)
        End If
        Me.Enabled = True
    End Sub
    Private Sub cmdRestoreConfigurationParms_Click(sender As Object, e As EventArgs) Handles cmdRestoreConfigurationParms.Click
        Me.Enabled = False
        ' Kept as Object because the variable is reused below for the reconnect notice.
        Dim AnswerToQuestion As Object : AnswerToQuestion = openMessageForm("Reset Controller Memory to Factory Default?", PublicMessageOptions.YESNO, "")
        If AnswerToQuestion = 3 Then
            'flash\dflt  
            flshDflt()
            WaitTicker(10)
            openMessageForm("Controller Memory Reset to Factory Default", PublicMessageOptions.OKONLY, "")
            AnswerToQuestion = openMessageForm("You MUST RECONNECT to the controller.", PublicMessageOptions.EXCLAMATION, "Controller Communications Disconnected")
            flDirty()
            WaitTicker(10)
            ' Both forms are re-enabled before Close is called on them.
            Enabled = True : frmAVC_Main.Enabled = True
            ' Both branches close this form and frmAVC_Main, so the reconnect notice's result does
            ' not change the outcome.
            If AnswerToQuestion = MsgBoxResult.Ok Then
                Close() : frmAVC_Main.Close()
            Else
                Close() : frmAVC_Main.Close()
            End If
        End If
        Me.Enabled = True
    End Sub
    Private Sub cmdRestoreOperatingParms_Click(sender As Object, e As EventArgs) Handles cmdRestoreOperatingParms.Click
        Me.Enabled = False
        Dim AnswerToQuestion As Object : AnswerToQuestion = openMessageForm("Restore Controller Memory from Flash?", PublicMessageOptions.YESNO, "")
        If AnswerToQuestion = 3 Then
            ' Cleared so that LoadConfigFromDisk, if called later, shows the restore label rather
            ' than the clone label.
            CloneController = False
            flshRest()
            WaitTicker(10)
            flDirty()
            WaitTicker(10)
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Re-reads the controller under a wait cursor, so the displayed values follow the
            ' memory just restored from flash.
            AVC5QueryAllCalls()
            WaitTicker(10)
            Windows.Forms.Cursor.Current = Cursors.Default
            openMessageForm("Controller Memory Restored from Flash", PublicMessageOptions.OKONLY, "")
        End If
        Me.Enabled = True
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub cmdSaveConfigToDisk_Click(sender As Object, e As EventArgs) Handles cmdSaveConfigToDisk.Click
        Dim MsgText As String
        Dim ans
        ' Val returns 0 for empty or non-numeric text. An unset serial, "0", or the "-1" written
        ' by GenerateFlashMagicCommandString therefore all count as unconfigured.
        If Val(ElecSerialNumber) < 1.0# Then
            MsgText = "The Controller Electronic Serial Number has NOT BEEN configured." & vbCrLf & vbCrLf & _
                      "              Please Call the Valdarel Factory For Support."
            ans = openMessageForm(MsgText, PublicMessageOptions.CRITICAL, "ESN NOT CONFIGURED")
            ans = openMessageForm("Are you sure you want to save the Invalid ESN Configuration?", PublicMessageOptions.YESNO, "ESN NOT CONFIGURED")
            ' Return value 4 cancels; any other answer goes on to save despite the invalid serial.
            If ans = 4 Then
                Exit Sub
            End If
        End If
        Call SaveConfigToDisk("Save The Current Configuration To Disk")
    End Sub
    Private Sub cmdReadConfigFromDisk_Click(sender As Object, e As EventArgs) Handles cmdReadConfigFromDisk.Click
        Me.Enabled = False
        ' Loading from disk needs a live connection; without one only the warning is shown.
        If DeviceAvailable = True Then
            CloneController = False
            LoadConfigFromDisk()
            openMessageForm("Configuration has been Loaded From Disk", PublicMessageOptions.OKONLY, "Save To Disk")
        Else
            Cursor = Cursors.Default
            openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
        End If
        ' The reset below repeats what LoadConfigFromDisk does, so the UI is also put back on the
        ' not-connected path.
        Me.Enabled = True

        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        Me.Cursor = Cursors.Default
        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
    End Sub
    Private Sub frmSystem_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'enable chkUsePlainText option depending on frmCommunications state
        If frmCommunications.chkRemoveFileEncryption.Checked = True Then
            Me.chkUsePlainText.Visible = True
        Else
            ' Hiding the option also unchecks it, so it cannot stay checked while invisible.
            Me.chkUsePlainText.Visible = False
            Me.chkUsePlainText.Checked = False
        End If

        ' flDirty is only sent while autopolling is on; the WaitTicker pause runs either way
        ' before flashDirty is tested.
        If AutopollEnable = True Then flDirty()
        WaitTicker(10)
        ' A positive flashDirty turns the save button yellow. For example, "1" gives 1 > 0, while
        ' "0" or non-numeric text gives Val 0 and the normal colour.
        If Val(flashDirty) > 0 Then
            cmdSaveAllParms.BackColor = Color.Yellow
        Else
            cmdSaveAllParms.BackColor = System.Drawing.SystemColors.ControlLightLight
        End If

        ' While PwUpdateController is set, both group boxes and the factory reset button are
        ' disabled; frmSystem_Load applies the same rule.
        If PwUpdateController = True Then
            Me.GroupBox2.Enabled = False
            Me.GroupBox1.Enabled = False
            Me.cmdRestoreConfigurationParms.Enabled = False
        Else
            Me.GroupBox2.Enabled = True
            Me.GroupBox1.Enabled = True
            Me.cmdRestoreConfigurationParms.Enabled = True
        End If
    End Sub
    Private Sub frmSystem_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The net effect is that ReFlashComplete is False after every close.
        If ReFlashComplete = True Then ReFlashComplete = False
        SystemOpen = False
    End Sub
    Private Sub frmSystem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Location = GetRelativePosition()
        SystemOpen = True
        If PwUpdateController = True Then
            Me.GroupBox2.Enabled = False
            Me.GroupBox1.Enabled = False
            Me.cmdRestoreConfigurationParms.Enabled = False
        Else
            Me.GroupBox2.Enabled = True
            Me.GroupBox1.Enabled = True
            Me.cmdRestoreConfigurationParms.Enabled = True
        End If

        DiskProgressBar.Value = 0

        ' Firmware at or below this level never shows the re-flash controls; above it
        ' FlashSystemFirmware decides their visibility.
        If FirmwareLevelTest > 3001000026.0# Then
            gbFlashSystemFirmware.Visible = FlashSystemFirmware
            cmdReFlashController.Visible = FlashSystemFirmware
        Else
            gbFlashSystemFirmware.Visible = False
            cmdReFlashController.Visible = False
        End If
    End Sub
    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        ' Re-runs the Activated logic, so the flash-dirty colour and enable states can be
        ' refreshed on demand.
        frmSystem_Activated(sender, e)
    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub
    Private Sub cmdAVCconfigSheet_Click(sender As Object, e As EventArgs) Handles cmdAVCconfigSheet.Click
        ' AVC5_avSet1_Mode above 2 selects the page-1 sheet, otherwise the other sheet; for
        ' example, mode 3 shows frmAVC_ConfigFormPg1_8x11.
        If AVC5_avSet1_Mode > 2 Then
            ShowUiWindow("frmAVC_ConfigFormPg1_8x11", 0, 0)
        Else
            ShowUiWindow("frmAVC_ConfigForm_8x111", 0, 0)
        End If

        ' In debug or print-all mode all three sheets are shown in addition, so one of them
        ' appears twice.
        If DebugModeFlag Or PrintAllPages Then
            ShowUiWindow("frmAVC_ConfigFormPg1_8x11", 0, 0)
            ShowUiWindow("frmAVC_ConfigFormPg2_8x11", 0, 0)
            ShowUiWindow("frmAVC_ConfigForm_8x111", 0, 0)
        End If

        Close()
    End Sub
    Private Sub cmdReFlashController_Click(sender As Object, e As EventArgs) Handles cmdReFlashController.Click
        Dim ValidFile As Boolean = True
        Dim UserMsg As String
        Try
            ' A FlashCount above 9990 leads to a path that ends the session instead of updating
            ' firmware; 9991 takes this path, 9990 does not.
            If Val(FlashCount) > 9990 Then
                Dim FlashCountAns = openMessageForm("Before proceeding with firmware upgrade per SB-008 Please " & vbCrLf & vbCrLf & _
                                          "Load Configuration from Computer Disk File. " & vbCrLf & vbCrLf & _
                                          "If Configuration File Not Available Please Contact Factory.", PublicMessageOptions.EXCLAMATION, "")
                If FlashCountAns = MsgBoxResult.Ok Then
                    If DeviceAvailable = True Then
                        ' Data requests and autopolling are paused only around the flash-count
                        ' write, so polling traffic does not interleave with it.
                        DisableControllerDataRequests = True
                        AutopollEnable = False
                        v1 = "1"
                        Write_flshCnt()
                        WaitTicker(10)
                        DisableControllerDataRequests = False
                        AutopollEnable = True
                    End If
                    ' RAM is committed to flash and the count written again; the restart notice
                    ' and shutdown below follow whatever the answer was.
                    Write_flshWrite()
                    WaitTicker(10)
                    NeedToCommitToFlash = False
                    Write_flshCnt()
                    WaitTicker(10)
                End If
                openMessageForm("Please Restart Insight To Load Configuration from Computer Disk File ", PublicMessageOptions.INFORMATION, "")
                ' ForceCloseFromMainUI is set before frmCommunications closes, and the firmware
                ' update itself is never attempted on this path.
                ForceCloseFromMainUI = True
                frmCommunications.Close()
                Exit Sub
            End If
            ' The wait limit is raised to 120 seconds for the update. It is put back from
            ' TotalWaitSecondsPrior on the early-exit path and again after the Try block.
            TotalWaitSecondsPrior = TotalWaitSeconds
            TotalWaitSeconds = 120
            UserMsg = "Insight will step through the process of saving" & vbCrLf & _
                      "both Current and Factory Configurations, then load" & vbCrLf & _
                      "the New Firmware Update File supplied by the factory," & vbCrLf & _
                      "then reload the controller Factory and Current Configurations." & vbCrLf & vbCrLf & _
                      "Please be sure to have the AVC6000Update.HEX file" & vbCrLf & _
                      "accessible ON THE DESKTOP." & vbCrLf & vbCrLf & vbCrLf & _
                      "                                  Select ok to proceed." & vbCrLf & vbCrLf
            Dim ans = openMessageForm(UserMsg, PublicMessageOptions.OKCANCEL, "Update Controller Firmware")

            ' Only Ok proceeds; any other answer skips straight to restoring the wait limit.
            Select Case ans
                Case MsgBoxResult.Ok
                    ' The utilities panel stays disabled through the update and is re-enabled at
                    ' the end of this handler or on an early exit.
                    pnlUtilitiesFunctions.Enabled = False
                    ' On the manual path the user saves the current configuration through the
                    ' normal prompted dialog. On the automated path (PwUpdateController), fixed
                    ' Step1 and Step2 files under the startup folder receive the current and then
                    ' the factory configuration without prompting.
                    If PwUpdateController = False Then
                        SaveConfigToDisk("Step 1." & vbCrLf & vbCrLf & " Save The Current Configuration To Disk." & vbCrLf & vbCrLf & _
                                          "This file will be used later in step 5.")
                    Else
                        UpdateControllerFilename = Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"
                        Dim WaitStart = Now : Dim WaitSeconds As Integer = 0
                        If DeviceAvailable = True Then
                            lblDiskAction.Text = "Saving Current Configuration"
                            Me.Cursor = Cursors.WaitCursor
                            Threading.Thread.Sleep(SleepX)
                            GroupBox1.Enabled = False
                            GroupBox2.Enabled = False
                            DiskProgressBar.Value = 0
                            DiskProgressBar.Visible = True
                            ' UpdateControllerFilename was just pointed at the Step1 file, so this
                            ' save holds the current configuration.
                            AVC_Save_Config_To_Disk()
                        Else
                            openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
                        End If
                        GroupBox1.Enabled = True
                        GroupBox2.Enabled = True
                        Me.Cursor = Cursors.Default
                        DiskProgressBar.Value = 0
                        DiskProgressBar.Visible = False
                        lblDiskAction.Text = ""
                        'load the default file in preparation to save it as Step2-UpdateControllerFactoryDefaultFile.avc
                        flshDflt()
                        WaitTicker(10)
                        UpdateControllerFilename = Application.StartupPath & "\Custom Configuration Files\Step2-UpdateControllerFactoryDefaultFile.avc"
                        WaitStart = Now : WaitSeconds = 0
                        WaitStart = Now
                        ' Spins, without processing window messages, until DateDiff reports at
                        ' least one second before the defaults are saved.
                        Do While WaitSeconds < 1
                            WaitSeconds = DateDiff(DateInterval.Second, WaitStart, Now)
                        Loop
                        If DeviceAvailable = True Then
                            lblDiskAction.Text = "Saving Factory Configuration"
                            Me.Cursor = Cursors.WaitCursor
                            Threading.Thread.Sleep(SleepX)
                            GroupBox1.Enabled = False
                            GroupBox2.Enabled = False
                            DiskProgressBar.Value = 0
                            DiskProgressBar.Visible = True
                            AVC_Save_Config_To_Disk()
                        Else
                            openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
                        End If
                        GroupBox1.Enabled = True
                        GroupBox2.Enabled = True
                        Me.Cursor = Cursors.Default
                        DiskProgressBar.Value = 0
                        DiskProgressBar.Visible = False
                        lblDiskAction.Text = ""
                    End If

                    ' An empty save-dialog name counts as a cancelled save. The wait limit is
                    ' restored, and on the automated path RestoreUpdateConfiguration puts the
                    ' Step1 configuration back after flshDflt replaced it.
                    If SaveFileDialog1.FileName = "" Then
                        TotalWaitSeconds = TotalWaitSecondsPrior
                        RestoreUpdateConfiguration()
                        pnlUtilitiesFunctions.Enabled = True
                        Exit Sub
                    End If

                    openMessageForm("Step 2." & vbCrLf & vbCrLf & " Select The New Firmware Update File supplied by the factory (AVCUpdate Ver x.x.x.hex)", PublicMessageOptions.INFORMATION, "Configuration File Saved")

                    ' The chosen path is read back from OpenFileDialog2.FileName below.
                    Get_User_File_Name("Select The .HEX File To Use For The Update", "*.hex|*.hex|*.*|*.*", "")

                    If DebugModeFlag Then
                        openMessageForm(OpenFileDialog2.FileName, PublicMessageOptions.INFORMATION, "Filename To Open")
                    Else
                        Dim ii As Integer = 0
                        ' Outside debug mode the lowercased path must contain "desktop\avc". For
                        ' example, "C:\Users\x\Desktop\AVCUpdate.hex" gives a nonzero position and
                        ' passes, while a file elsewhere gives 0, clears the name and sets
                        ' ValidFile False.
                        ii = InStr(LCase(OpenFileDialog2.FileName), "desktop\avc")
                        If ii = 0 Then
                            OpenFileDialog2.FileName = ""
                            ValidFile = False
                        Else
                            ValidFile = True
                        End If
                    End If
                    Dim FileName = LCase(OpenFileDialog2.FileName)
                    ' InStr returns a position, and any nonzero position converts to True, so the
                    ' name passes when ".hex" occurs anywhere in it.
                    If FileName <> "" And InStr(FileName, ".hex") Then  'must end with xxx.hex
                        GenerateFlashMagicCommandString(OpenFileDialog2.FileName)
                    Else
                        ' ValidFile separates an empty or non-hex selection from a rejected
                        ' location; both cases end with RestoreUpdateConfiguration.
                        If ValidFile = True Then
                            openMessageForm("Not A Valid File", PublicMessageOptions.INFORMATION, "Filename Not Valid")
                        Else
                            openMessageForm("A Valid Firmware Update File MUST BE PLACED on the Desktop", PublicMessageOptions.EXCLAMATION, "")
                            ValidFile = True
                        End If
                        RestoreUpdateConfiguration()
                    End If
            End Select
            TotalWaitSeconds = TotalWaitSecondsPrior
        Catch exc As Exception
            ' Outside debug mode the exception is swallowed; the statements after the Try still
            ' restore the wait limit and re-enable the panel.
            If DebugModeFlag = True Then
                TotalWaitSeconds = TotalWaitSecondsPrior
                MsgBox(exc.ToString)
                MsgBox(exc.Message)
                MsgBox(exc.StackTrace)
            End If
        End Try
        TotalWaitSeconds = TotalWaitSecondsPrior
        pnlUtilitiesFunctions.Enabled = True
    End Sub
    Private Sub RestoreUpdateConfiguration()
        ' Acts only on the automated update path with a live connection, reloading the Step1 file
        ' written before the factory defaults were loaded.
        If PwUpdateController = True And DeviceAvailable = True Then
            OpenFileDialog1.FileName = Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"
            UpdateControllerFilename = OpenFileDialog1.FileName
            GARVIDEX_Read_Config_From_Disk()
        End If
    End Sub
    Private Sub EndProbeProcess(ByVal ProcessId As Integer)
        Try
            ' Kills a process that was started only to prove its executable exists; any exception,
            ' such as the process having already exited, is ignored.
            System.Diagnostics.Process.GetProcessById(ProcessId).Kill()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' FileToSend is the hex path chosen in cmdReFlashController_Click. The method warns the user,
    ''' finds a usable flashing executable, sends a request to the controller and closes the serial
    ''' port. It then runs the tool synchronously, reopens the port, waits, reloads the factory and
    ''' current configurations, commits them to flash and closes frmCommunications.
    ''' </summary>
    Public Sub GenerateFlashMagicCommandString(ByVal FileToSend)
        Dim UserMsg As String

        UserMsg = "The AVC6000 system may not update properly if" & vbCrLf & _
                  "the Insight Program Interface is interrupted during this process." & vbCrLf & vbCrLf & _
                  "Please DO NOT disconnect OR stop the program during the Update Process." & vbCrLf & vbCrLf & _
                  "Using mouse clicks, disconnecting the USB, or powering down any part of the system may cause controller failure."
        openMessageForm(UserMsg, PublicMessageOptions.EXCLAMATION, "WARNING!")

        ' With no border the form has no title bar or close box while the update labels and wait
        ' cursor are shown.
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        lblUploadingSystemFirmware.BringToFront()
        lblUploadingSystemFirmware.Visible = True
        lblUploadingSystemFirmware1.BringToFront()
        lblUploadingSystemFirmware1.Visible = True
        Cursor = Cursors.WaitCursor

        Dim FMpsnetOutputFile = My.Application.Info.DirectoryPath & "\FMpsnetOutput.txt"
        ' The port number is taken from the fourth character of PortName onward; "COM5" gives
        ' "COM(5,115200) " and "COM12" gives "COM(12,115200) ".
        Dim OptionComPort As String = "COM(" + Mid(frmCommunications.SerialPort1.PortName, 4) + ",115200) "

        'start flash/update controller
        Dim FMRESPONS As Boolean = True
        ' Each candidate is launched minimized without waiting. If Shell throws, the candidate is
        ' marked unavailable; otherwise its returned process id is killed at once. Six candidates
        ' are probed: two executable names in two install folders, then both bare names resolved
        ' through the search path.
        Try
            EndProbeProcess(Shell("c:\Program Files\Flash Magic\FM", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMRESPONS = False
            If DebugModeFlag = True Then MsgBox("c:\Program Files\Flash Magic\fm.exe not found")
            Threading.Thread.Sleep(SleepX)
        End Try
        Dim FMPSNETRESPONS As Boolean = True
        Try
            EndProbeProcess(Shell("c:\Program Files\Flash Magic\fmpsnet", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMPSNETRESPONS = False
            If DebugModeFlag = True Then MsgBox("c:\Program Files\Flash Magic\fmpsnet.exe not found")
            Threading.Thread.Sleep(SleepX)
        End Try

        Dim FMRESPONS86 As Boolean = True
        Try
            EndProbeProcess(Shell("c:\Program Files (x86)\Flash Magic\FM", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMRESPONS86 = False
            If DebugModeFlag = True Then MsgBox("c:\Program Files (x86)\Flash Magic\fm.exe not found")
            Threading.Thread.Sleep(SleepX)
        End Try
        Dim FMPSNETRESPONS86 As Boolean = True
        Try
            EndProbeProcess(Shell("c:\Program Files (x86)\Flash Magic\fmpsnet", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMPSNETRESPONS86 = False
            If DebugModeFlag = True Then MsgBox("c:\Program Files (x86)\Flash Magic\fmpsnet.exe not found")
            Threading.Thread.Sleep(SleepX)
        End Try

        Dim FMNOPATHRESPONS As Boolean = True
        Try
            EndProbeProcess(Shell("FM", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMNOPATHRESPONS = False
            If DebugModeFlag = True Then MsgBox("FM.EXE not found")
            Threading.Thread.Sleep(SleepX)
        End Try
        Dim FMPSNETNOPATHRESPONS As Boolean = True
        Try
            EndProbeProcess(Shell("fmpsnet", AppWinStyle.MinimizedFocus, False))
        Catch ex As Exception
            FMPSNETNOPATHRESPONS = False
            If DebugModeFlag = True Then MsgBox("FMPSNET not found")
            Threading.Thread.Sleep(SleepX)
        End Try

        Dim FlashMagicFMExecutable As String = ""
        ' The first candidate that started wins, in probe order. If none started, the user is told
        ' extra software is needed and the form is put back without touching the controller.
        If FMRESPONS Then
            FlashMagicFMExecutable = "c:\Program Files\Flash Magic\FM "
        Else
            If FMPSNETRESPONS Then
                FlashMagicFMExecutable = "c:\Program Files\Flash Magic\fmpsnet "
            Else
                If FMRESPONS86 Then
                    FlashMagicFMExecutable = "c:\Program Files (x86)\Flash Magic\FM "
                Else
                    If FMPSNETRESPONS86 Then
                        FlashMagicFMExecutable = "c:\Program Files (x86)\Flash Magic\fmpsnet "
                    Else
                        If FMNOPATHRESPONS Then
                            FlashMagicFMExecutable = "fm "
                        Else
                            If FMPSNETNOPATHRESPONS Then
                                FlashMagicFMExecutable = "fmpsnet "
                            Else
                                UserMsg = FileToSend & " Can Not Execute." & vbCrLf & vbCrLf & _
                                          "Additional Application Software Is Required To Complete This Task." & vbCrLf & vbCrLf & vbCrLf & _
                                          "Please Contact Valdarel Techinical Support At 555-0100" & vbCrLf & vbCrLf & vbCrLf
                                openMessageForm(UserMsg, Nothing, "")
                                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
                                Cursor = Cursors.Arrow
                                lblUploadingSystemFirmware.Visible = False
                                lblUploadingSystemFirmware1.Visible = False
                                pnlUtilitiesFunctions.Enabled = True
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If DebugModeFlag Then
            MsgBox("using " + FlashMagicFMExecutable)
        End If

        Dim COMMANDLINE As String

        ' Builds the flashing tool's command line: device, baud rates, hardware assert, the COM
        ' option, full erase, the hex file and a start address. The path is wrapped in doubled
        ' quotes so a path with spaces stays one argument. For example, C:\My Files\AVC.hex
        ' becomes HEXFILE("C:\My Files\AVC.hex", ...).
        COMMANDLINE = FlashMagicFMExecutable & "DEVICE(LPC1768, 12, 0) " & _
                      "HIGHSPEED(12, 115200) " & _
                      "HARDWARE(ASSERT) " & _
                      OptionComPort & _
                      "ERASE(DEVICE, NOPROTECTISP) " & _
                      "HEXFILE(""" & _
                      FileToSend & _
                      """, NOCHECKSUMS, NOFILL, NOPROTECTISP) " & _
                      "EXECUTE(0x00007000, THUMB)"

        'see Table 37 on Page 136  of UM10360_LPC17x7.pdf
        'Br   Primary Bootloaded Entry (May need one or more of the following)
        'PU   Password Disabled so Take Output Pin 2.10 from High to Low - Don't use this solely
        'PD   Take Power Down Pin 2.13 - Low to High

        v1 = CpuPassword
        ' Write_bslReq is sent while the port is still open, and WaitTicker gives it time before
        ' the port is closed.
        Write_bslReq()

        WaitTicker(10)

        ' The update labels and wait cursor are set again just before the blocking tool run.
        FormBorderStyle = Windows.Forms.FormBorderStyle.None
        lblUploadingSystemFirmware.BringToFront()
        lblUploadingSystemFirmware.Visible = True
        lblUploadingSystemFirmware1.BringToFront()
        lblUploadingSystemFirmware1.Visible = True
        Cursor = Cursors.WaitCursor

        ' The port is closed so the external tool can open the same COM port; it is reopened on
        ' both the failure and the success path.
        frmCommunications.SerialPort1.Close()

        Try
            ' With Wait set to True, Shell blocks this thread until the tool exits, so no window
            ' messages are processed during flashing.
            Shell(COMMANDLINE, AppWinStyle.Hide, True)
        Catch ex As Exception
            ' If the tool cannot start, the port and UI are put back and the update stops before
            ' any configuration is reloaded.
            MsgBox(ex.Message & " - " + COMMANDLINE + " Can not execute")
            frmCommunications.SerialPort1.Open()
            FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Cursor = Cursors.Arrow
            lblUploadingSystemFirmware.Visible = False
            lblUploadingSystemFirmware1.Visible = False
            pnlUtilitiesFunctions.Enabled = True
            Exit Sub
        End Try
        frmCommunications.SerialPort1.Open()
        Call Wait(5) 'controller wil have 5 seconds to recover after the firmware upgrade
        'controller firmware upgrade should be finished. controller begins to send data if the controlList register is 131 or higher
        FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Cursor = Cursors.Arrow
        lblUploadingSystemFirmware.Visible = False
        lblUploadingSystemFirmware1.Visible = False

        ' This second five-second pause calls Application.DoEvents, so the form repaints while the
        ' controller boots.
        Dim WaitStart = Now : Dim WaitSeconds As Integer = 0
        Const ControllerBootUpMaxWaitSeconds As Integer = 5
        WaitStart = Now
        Do While WaitSeconds < ControllerBootUpMaxWaitSeconds
            Application.DoEvents()
            WaitSeconds = DateDiff(DateInterval.Second, WaitStart, Now)
        Loop

        UserMsg = "Controller Firmware Updated." & vbCrLf & vbCrLf & _
                  "Insight will next restore the Factory Configuration and Current Configuration"
        ' The firmware version is read again after the reboot, before the restore notice.
        Call GetFirmwareVersion()
        openMessageForm(UserMsg, Nothing, "")

        WaitStart = Now : WaitSeconds = 0
        ' A one-second pause is used between each configuration step below.
        Const MaxWaitSeconds As Integer = 1

        ' The manual path asks for the factory default file and stops if none is chosen; the
        ' automated path reloads the Step2 file saved before the update.
        If PwUpdateController = False Then
            openMessageForm("Step 4." & vbCrLf & vbCrLf & "Select The Controller Factory Default File Supplied With The .HEX File", Nothing, "")
            LoadConfigFromDisk()
            If OpenFileDialog1.FileName = "" Then
                pnlUtilitiesFunctions.Enabled = True
                Exit Sub
            End If
        Else
            OpenFileDialog1.FileName = Application.StartupPath & "\Custom Configuration Files\Step2-UpdateControllerFactoryDefaultFile.avc"
            WaitStart = Now
            Do While WaitSeconds < MaxWaitSeconds
                WaitSeconds = DateDiff(DateInterval.Second, WaitStart, Now)
            Loop
            If DeviceAvailable = True Then
                lblDiskAction.Text = "Restoring Factory Configuration"
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                Threading.Thread.Sleep(SleepX)

                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                DiskProgressBar.Value = 0
                DiskProgressBar.Visible = True
                GARVIDEX_Read_Config_From_Disk()
            Else
                Me.Cursor = Windows.Forms.Cursors.Default
                openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
            End If
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            Me.Cursor = Cursors.Default
            DiskProgressBar.Value = 0
            DiskProgressBar.Visible = False
            lblDiskAction.Text = ""
        End If

        'forces AVC_Save_Config_To_Disk to save flash....7.3.1 bug
        ElecSerialNumber = "-1"
        ' The factory configuration is committed with flshWrite after a one-second pause, before
        ' the current configuration is loaded on top of it.
        WaitStart = Now : WaitSeconds = 0
        Do While WaitSeconds < MaxWaitSeconds
            WaitSeconds = DateDiff(DateInterval.Second, WaitStart, Now)
        Loop
        flshWrite()
        WaitTicker(10)

        ' Same split for the current configuration: the manual path prompts for the file saved in
        ' Step 1, and the automated path reloads the Step1 file.
        If PwUpdateController = False Then
            openMessageForm("Step 5." & vbCrLf & vbCrLf & "Select The Current Configuration File." & vbCrLf & vbCrLf & "This is the file you saved in Step 1.", PublicMessageOptions.INFORMATION, "")
            LoadConfigFromDisk()
            If OpenFileDialog1.FileName = "" Then
                pnlUtilitiesFunctions.Enabled = True
                Exit Sub
            End If
        Else
            OpenFileDialog1.FileName = Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"
            UpdateControllerFilename = Application.StartupPath & "\Custom Configuration Files\Step1-UpdateControllerConfigurationFile.avc"
            WaitStart = Now : WaitSeconds = 0
            WaitStart = Now
            Do While WaitSeconds < MaxWaitSeconds
                WaitSeconds = DateDiff(DateInterval.Second, WaitStart, Now)
            Loop
            If DeviceAvailable = True Then
                lblDiskAction.Text = "Restoring Current Configuration"
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                Threading.Thread.Sleep(SleepX)
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                DiskProgressBar.Value = 0
                DiskProgressBar.Visible = True
                GARVIDEX_Read_Config_From_Disk()
                DiskProgressBar.Value = 50
            Else
                Me.Cursor = Windows.Forms.Cursors.Default
                openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
            End If
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            Me.Cursor = Cursors.Default
            DiskProgressBar.Value = 0
            DiskProgressBar.Visible = False
            lblDiskAction.Text = ""
        End If

        ' The final commit runs only with a live connection. Data requests and autopolling are
        ' held off during it, and both flags return to their earlier values afterwards.
        If DeviceAvailable Then
            'disable autopoll
            Dim PriorDisableControllerDataRequests As Boolean = DisableControllerDataRequests
            Dim priorAutoPoll As Boolean = AutopollEnable
            DisableControllerDataRequests = True
            AutopollEnable = False

            flshWrite()
            WaitTicker(10)
            NeedToCommitToFlash = False

            'restore state
            DisableControllerDataRequests = PriorDisableControllerDataRequests
            AutopollEnable = priorAutoPoll
        End If

        ' The program must restart after the update: the port is closed and ForceCloseFromMainUI
        ' is set before frmCommunications is closed.
        openMessageForm("UPDATE Procedure Complete. The Insight Program Must Be Restarted", Nothing, "")
        Call CloseCommPort()
        ForceCloseFromMainUI = True
        frmCommunications.Close()
    End Sub
    ''' <summary>
    ''' Spins until the clock passes Now plus SecondsToWait seconds. No messages are processed, so
    ''' the UI does not respond meanwhile; Wait(5) returns once Now is at least five seconds past
    ''' the call.
    ''' </summary>
    Public Sub Wait(ByVal SecondsToWait)
        Dim WaitUntil As Date
        WaitUntil = DateAdd("s", SecondsToWait, Now)
        While Now < WaitUntil
        End While
    End Sub
    ''' <summary>
    ''' PromptMessage is shown as an information box, and only an Ok result starts the save. The UI
    ''' reset below runs on every path, including no connection or a declined prompt.
    ''' </summary>
    Public Sub SaveConfigToDisk(ByVal PromptMessage)
        Dim ans
        If DeviceAvailable = True Then
            lblDiskAction.Text = "Save To Disk"
            Me.Cursor = Cursors.WaitCursor
            ans = openMessageForm(CStr(PromptMessage), PublicMessageOptions.INFORMATION, "Save Controller Configuration")
            If ans = MsgBoxResult.Ok Then
                Threading.Thread.Sleep(SleepX)
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                DiskProgressBar.Value = 0
                DiskProgressBar.Visible = True
                AVC_Save_Config_To_Disk()
            Else
                Me.Cursor = Cursors.Default
            End If
        Else
            openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
        End If
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        Me.Cursor = Cursors.Default
        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
    End Sub
    ''' <summary>
    ''' Callers set CloneController first; here it only changes the progress label. Autopolling is
    ''' off during the read and is switched on afterwards regardless of its earlier state.
    ''' </summary>
    Public Sub LoadConfigFromDisk()
        If DeviceAvailable = True Then
            If CloneController Then
                lblDiskAction.Text = "Clone Configuration From Disk"
            Else
                lblDiskAction.Text = "Restore From Disk"
            End If
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            Threading.Thread.Sleep(SleepX)
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            DiskProgressBar.Value = 0
            DiskProgressBar.Visible = True
            AutopollEnable = False
            GARVIDEX_Read_Config_From_Disk()
            AutopollEnable = True
        Else
            Me.Cursor = Windows.Forms.Cursors.Default
            openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
        End If
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        Me.Cursor = Cursors.Default
        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
    End Sub
    Private Sub cmdCloneConfigFromDisk_Click(sender As Object, e As EventArgs) Handles cmdCloneConfigFromDisk.Click
        Me.Enabled = False
        If DeviceAvailable = True Then
            ' CloneController stays True after this handler; cmdReadConfigFromDisk_Click and
            ' cmdRestoreOperatingParms_Click clear it.
            CloneController = True
            LoadConfigFromDisk()
        Else
            Cursor = Cursors.Default
            openMessageForm("Connect to Controller First", PublicMessageOptions.EXCLAMATION, "Controller Not Connected")
        End If
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        Me.Cursor = Cursors.Default
        DiskProgressBar.Value = 0
        DiskProgressBar.Visible = False
        lblDiskAction.Text = ""
        Me.Enabled = True
    End Sub

    Private Sub btnDownloadAVC5000Defaults_Click(sender As Object, e As EventArgs) Handles btnDownloadAVC5000Defaults.Click
        ' Opens the download address with the system's default handler, only when
        ' IsConnectionAvailable reports a connection.
        If (IsConnectionAvailable() = True) Then
            Dim downloadFactoryDefaultFromWebSite As String = "http://www.vendor.example/software/AVC5000%20Factory%20Defaults.zip"
            System.Diagnostics.Process.Start(downloadFactoryDefaultFromWebSite)
        Else
            openMessageForm("Please Provide An Internet Connection Then Try Again.", PublicMessageOptions.CRITICAL, "No Internet Connection")
        End If
    End Sub

    Private Sub ToolTip1_Popup(sender As Object, e As PopupEventArgs) Handles ToolTip1.Popup
    End Sub
End Class
