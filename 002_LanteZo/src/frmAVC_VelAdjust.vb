''' <summary>
''' Calibrates the controller's face-velocity open-area offset against a velocity measured by hand.
''' While the form has focus and polling is on, the timer reads the controller, keeps a rolling
''' twelve-sample trimmed average of the reported velocity in txtDisplayedFv, and redraws the labels
''' through RefreshScreenData. The expected sequence is Start (seed the buffer and begin polling),
''' then End (stop polling and unlock txtMeasuredFv), then typing the measured value, which makes
''' CalcAdj derive a new offset. Polling has to be off at that point, because each RefreshScreenData
''' with the device available hides cmdUpdateController again. UpdateController and
''' ResetOffsetToZero both copy the current sash definition into v1 through v14, put the offset in
''' v8, and write it back with Write_AVC5_sashDef. SaveCalDataToDisk appends the session to a CSV
''' file.
''' </summary>
Public Class frmAVC_VelAdjust
    ''' <summary>
    ''' Set by Activated and cleared by Deactivate; the timer tick does nothing while it is False,
    ''' so polling pauses whenever another window is active.
    ''' </summary>
    Private IHaveFocus As Boolean
    ''' <summary>
    ''' Rolling velocity buffer with the newest sample at index 1; only indices 1 to 12 enter the
    ''' average. Activated and Start fill every slot with the live reading so the first averages
    ''' match it instead of being pulled toward zero.
    ''' </summary>
    Dim FVAvgPt(12) As Integer
    Dim FVAvgPtTotal As Integer
    Dim FVAvg As Integer
    ''' <summary>
    ''' The high and low samples are recomputed on every tick and left out of the average.
    ''' </summary>
    Dim FVAvgPtHigh As Integer
    Dim FVAvgPtLow As Integer
    Dim PbCounter As Integer
    Dim SashStartPosition As Integer
    Dim ControlOutputStartPosition As Integer
    ''' <summary>
    ''' Passed to AVC5_GetMeasuredData on each tick; Load raises it to 10 for a BLE connection.
    ''' </summary>
    Dim WaitTime As Integer = 5
    ''' <summary>
    ''' Lets the wait cursor set in Load be cleared by the first RefreshScreenData, that is, once
    ''' the first data has been shown.
    ''' </summary>
    Dim FirstLoad As Boolean = True

    ''' <summary>
    ''' Copies the module-level controller values into the labels, converting flows and velocities
    ''' to display units. When the device is available it also clears the yellow edit marker and
    ''' hides cmdUpdateController; when it is not, it turns autopolling off.
    ''' </summary>
    Friend Sub RefreshScreenData()
        If DeviceAvailable Then
            txtVelocityAdjust.BackColor = Color.White
            cmdUpdateController.Visible = False
        Else
            AutopollEnable = False
        End If

        lblAiPoll2Scaled.Text = CStr(Int(AVC5AiPoll2_Scaled))
        lblAiPoll3Scaled.Text = CStr(Int(AVC5AiPoll3_Scaled))
        lblAiPoll4Scaled.Text = CStr(Int(AVC5AiPoll4_Scaled))
        lbldiPollFiltered.Text = AVC5_diPollValueFiltered
        lblDoSet.Text = AVC5_doSetValue
        lblRawHz1.Text = RawHz1
        lblRawHz2.Text = RawHz2
        lblRawHz3.Text = RawHz3
        lblRawHz4.Text = RawHz4

        lblFlow.Text = CStr(ConvertCfmToUiUnits(AVC5_flowValue))
        lblPidFlowCfm.Text = AVC5_pidFflowCfm
        lblPidFlowSetpoint.Text = CStr(ConvertCfmToUiUnits(AVC5_pidFflowSetpoint))
        lblPidFlowOutput.Text = CStr(Int(AVC5_pidFlowOutput))
        lblPidFlowFv.Text = AVC5_pidFlowFv
        lblPidFlowFv2.Text = ConvertFpmToUiVelUnits(AVC5_pidFlowFv2)
        lblActiveVel.Text = ConvertFpmToUiVelUnits(AVC5_pidFlowFv2)
        lblActiveVel1.Text = ConvertFpmToUiVelUnits(AVC5_pidFlowFv2)
        ' The filtered digital-input value (0 to 3) selects which of the four vavCfg setpoints is
        ' active; any other value leaves the previous setpoint text in place.
        Select Case Val(AVC5_diPollValueFiltered)
            Case 0
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg0Setpoint)
            Case 1
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg1Setpoint)
            Case 2
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg2Setpoint)
            Case 3
                lblActiveVelStpt.Text = ConvertFpmToUiVelUnits(AVC5_vavCfg3Setpoint)
        End Select

        lblCfmAlrmStatus.Text = AVC5_cfmAlrmStatus
        lblDevAlrmStatus.Text = AVC5_devAlrmStatus
        lblAoPoll1.Text = AVC5_AoPoll1
        lblAoPoll2.Text = AVC5_AoPoll2
        lblAoPoll3.Text = AVC5_AoPoll3
        lblPidFlowSashOpenPercent.Text = AVC5_pidFlowSahaOpenPercent
        lblActiveSashPos.Text = AVC5_pidFlowSahaOpenPercent & " %"
        ' Drops the final character of the open-area string; the string needs at least one
        ' character or Remove throws.
        lblHoodTotalOpenArea.Text = AVC5_pidFlowHoodTotalOpenArea.Remove(AVC5_pidFlowHoodTotalOpenArea.Length - 1, 1)
        lblExistingOffset.Text = AVC5_sashDefFvOpenAreaAdjust
        If FirstLoad Then
            FirstLoad = False
            Cursor = Cursors.Default
        End If


    End Sub
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        ' The timer is stopped before closing so that no tick polls the controller while the form
        ' is closing.
        tmrPollForMeasuredData.Stop()
        Me.Close()
    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click
        ' The current flags are saved so the sash write runs with requests and autopolling
        ' suspended, and afterwards they are restored to their earlier values rather than forced
        ' on.
        Dim myDisableControllerDataRequests As Boolean = DisableControllerDataRequests
        Dim myAutopollEnable As Boolean = AutopollEnable

        DisableControllerDataRequests = True
        AutopollEnable = False
        UpdateController()
        DisableControllerDataRequests = myDisableControllerDataRequests
        AutopollEnable = myAutopollEnable
        ' Set after every write; this form does not read it back.
        NeedToCommitToFlash = True
        txtVelocityAdjust.BackColor = Color.White
        cmdUpdateController.Visible = False
        ' Closing after an update depends on a user setting; otherwise the form stays open for
        ' another pass.
        If My.Settings.CloseWindowAfterUpdate Then
            tmrPollForMeasuredData.Stop()
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Writes the sash definition back with every field except v8 copied from the last read. v8
    ''' takes the offset text that CalcAdj put in txtVelocityAdjust. After a pause it refreshes the
    ''' labels, reports the applied percentage and offers the CSV save.
    ''' </summary>
    Private Sub UpdateController()
        v1 = AVC5_sashDefMaxVertWidthFt
        v2 = AVC5_sashDefMaxVertHeightFt
        v3 = AVC5_sashDefAirFoilSlotHeightFt
        v4 = AVC5_sashDefBypassSlotHeightFt
        v5 = AVC5_sashDefMaxHorzWidthFt
        v6 = AVC5_sashDefMaxHorzHeightFt
        v7 = AVC5_sashDefSashMode
        v8 = txtVelocityAdjust.Text
        v9 = AVC5_sashDefSashSensorFaultEnable
        V10 = AVC5_sashDefMaxVertOpenRaw
        v11 = AVC5_sashDefMinVertOpenRaw
        v12 = AVC5_sashDefMaxHorzOpenRaw
        v13 = AVC5_sashDefMinHorzOpenRaw
        v14 = AVC5_sashDefVertSashSensors
        Write_AVC5_sashDef()
        WaitTicker(10)
        RefreshScreenData()
        Dim msg As String = "A calculated offset of " & txtVelocityAdjustPercent.Text & " Has been applied."
        MsgBox(msg, MsgBoxStyle.Information, "Offset Applied")
        msg = "Save Calibration Parameter Report Data to Disk?"
        Dim Style = MsgBoxStyle.YesNo
        Dim Response As MsgBoxResult

        Response = MsgBox(msg, Style, "Save To Disk")
        If Response = MsgBoxResult.Yes Then SaveCalDataToDisk()

    End Sub

    Private Sub frmVelAdjust_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation turns polling on and shows the debug-only panel and labels according to
        ' DebugModeFlag.
        StartFaceVelocityAdjustmentProcedure.Focus()
        chkPollForMeasuredData.Checked = True
        pnlOffsetValues.Visible = DebugModeFlag
        chkPollForMeasuredData.Visible = DebugModeFlag
        Label29.Visible = DebugModeFlag
        lblPidFlowFv.Visible = DebugModeFlag

        IHaveFocus = True
        ' Seeds the buffer with the current velocity, so the trimmed average starts at the live
        ' value.
        For i = 0 To 12
            FVAvgPt(i) = Val(AVC5_pidFlowFv2)
        Next
    End Sub

    Private Sub frmVelAdjust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        RefreshScreenData()
    End Sub

    Private Sub frmVelAdjust_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Unchecking the box disables the timer through chkPollForMeasuredData_CheckedChanged.
        chkPollForMeasuredData.Checked = False
        IHaveFocus = False
    End Sub

    Private Sub frmVelAdjust_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        RefreshScreenData()
    End Sub

    Private Sub frmAVC_VelAdjust_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' DoEvents lets pending window messages run before the form is gone.
        Application.DoEvents()
    End Sub

    Private Sub frmAVC_VelAdjust_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Stops polling before the form closes, whichever way the close was started.
        tmrPollForMeasuredData.Stop()
        Application.DoEvents()
    End Sub

    Private Sub frmVelAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is placed relative to another window by GetRelativePosition.
        Me.Location = GetRelativePosition()
        FirstLoad = True
        pbFaceVelocityAjdustRunning.Visible = False
        txtMeasuredFv.Enabled = False
        Cursor = Cursors.WaitCursor
        ' Over BLE the timer fires every 2000 ms and each poll waits longer.
        If frmCommunications.BleUserStatus Then
            tmrPollForMeasuredData.Interval = 2000
            WaitTime = 10
        End If

        ' With sash mode 0 there is no sash position to calibrate against, so the form closes
        ' before reading the sash definition.
        If Val(AVC5_sashDefSashMode) = 0 Then
            openMessageForm("No Sash Position Sensors Selected", PublicMessageOptions.INFORMATION, "")
            Me.Close()
            Exit Sub
        End If


        ' Loads the sash definition so that the dimensions and existing offset used by CalcAdj and
        ' UpdateController are current.
        AVC5_sashDef()
        WaitTicker(10)
        cmdUpdateController.Visible = False

    End Sub

    Private Sub txtVelocityAdjust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtVelocityAdjust.KeyDown
        ' Yellow marks an offset edited here but not yet sent; RefreshScreenData sets it back to
        ' white.
        txtVelocityAdjust.BackColor = Color.Yellow
    End Sub

    Private Sub txtVelocityAdjust_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVelocityAdjust.KeyPress
        ' Only Enter (13), Backspace (8), the decimal point, minus and digits get through; any
        ' other key beeps and is discarded.
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (e.KeyChar <> ".") And (e.KeyChar <> "-") Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub txtMeasuredFv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMeasuredFv.KeyPress
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (e.KeyChar <> ".") And (Asc(e.KeyChar) <> 45) And (e.KeyChar <> "-") Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtMeasuredFv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMeasuredFv.KeyUp
        ' The offset is recalculated after every keystroke in either velocity box.
        CalcAdj()
    End Sub

    Private Sub txtMeasuredFv_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtMeasuredFv.MouseUp
        ' A click with nothing selected selects the whole text, so typing replaces the old value.
        If txtMeasuredFv.SelectionLength = 0 Then txtMeasuredFv.SelectAll()
    End Sub

    Private Sub txtDisplayedFv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDisplayedFv.KeyPress
        If (Asc(e.KeyChar) <> 13) And (Asc(e.KeyChar) <> 8) And (e.KeyChar <> ".") And (Asc(e.KeyChar) <> 45) And (e.KeyChar <> "-") Then
            If Not IsNumeric(e.KeyChar) Then
                Beep()
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtDisplayedFv_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDisplayedFv.KeyUp
        CalcAdj()
    End Sub

    Private Sub txtDisplayedFv_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDisplayedFv.MouseUp
        If txtDisplayedFv.SelectionLength = 0 Then txtDisplayedFv.SelectAll()
    End Sub

    ''' <summary>
    ''' Both result boxes are cleared first so that a failed calculation leaves them empty. Example:
    ''' displayed 100, measured 90, a 4 by 2.5 sash, an existing offset of 0.5 and a sash 50 percent
    ''' open give an adjustment of 0.1, an area of 5.25, a new offset of 1.025 and "10%".
    ''' </summary>
    Private Sub CalcAdj()
        txtVelocityAdjust.Text = ""
        txtVelocityAdjustPercent.Text = ""
        Try
            Dim RoofOpenX As Double = (Val(AVC5_sashDefMaxVertWidthFt) * Val(AVC5_sashDefMaxVertHeightFt)) * (Val(AVC5_pidFlowSahaOpenPercent) / 100)
            ' Full sash area plus the existing open-area offset, scaled by the sash opening
            ' percentage: (4*2.5+0.5)*0.5 = 5.25.
            Dim sashOpenAreasqft As Double = (((Val(AVC5_sashDefMaxVertWidthFt) * Val(AVC5_sashDefMaxVertHeightFt)) + Val(AVC5_sashDefFvOpenAreaAdjust)) * (Val(AVC5_pidFlowSahaOpenPercent) / 100))
            ' This is the fraction by which the displayed velocity exceeds the measured one. An
            ' empty or zero displayed value gives Infinity or NaN instead of an exception, and
            ' either one fails the range test below.
            Dim VelocityAdj As Double = (1 - (Val(txtMeasuredFv.Text) / Val(txtDisplayedFv.Text)))
            ' "OVR" stays in both boxes unless the adjustment lies inside the accepted range.
            txtVelocityAdjust.Text = "OVR"
            txtVelocityAdjustPercent.Text = "OVR"
            ' Only adjustments strictly between -25 percent and +25 percent are accepted; anything
            ' else hides the update button.
            If VelocityAdj > -0.25 And VelocityAdj < 0.25 Then
                ' The new offset adds the adjustment times the open area to the existing offset:
                ' 0.1*5.25+0.5 = 1.025.
                txtVelocityAdjust.Text = ((VelocityAdj * sashOpenAreasqft)) + Val(AVC5_sashDefFvOpenAreaAdjust)
                txtVelocityAdjustPercent.Text = Format((1 - (Val(txtMeasuredFv.Text) / Val(txtDisplayedFv.Text))), "0%")
                If DeviceAvailable Then
                    cmdUpdateScreen.Visible = True
                    ' The update button stays hidden only when both debug checkboxes on
                    ' frmCommunications are checked.
                    If Not (frmCommunications.chkDebugMode.Checked And frmCommunications.chkDebugModeV.Checked) Then
                        cmdUpdateController.Visible = True
                    End If
                Else
                    cmdUpdateController.Visible = False
                End If
            Else
                cmdUpdateController.Visible = False
            End If

        Catch ex As Exception

            ' Exceptions are swallowed silently unless debug mode is on, and the result boxes keep
            ' whatever text was set before the failure.
            If DebugModeFlag Then
                MsgBox(ex.ToString)
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub
    Private Sub chkPollForMeasuredData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPollForMeasuredData.CheckedChanged
        ' The late-bound Checked read turns the timer on and off along with the checkbox.
        If sender.checked Then
            tmrPollForMeasuredData.Enabled = True
        Else
            tmrPollForMeasuredData.Enabled = False

        End If
    End Sub

    Private Sub tmrPollForMeasuredData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPollForMeasuredData.Tick
        If IHaveFocus Then
            ' Reads fresh data from the controller before the buffer and labels are updated.
            AVC5_GetMeasuredData(WaitTime)

            ' With the sash open less than 30 percent, the sash labels turn red and Start is
            ' disabled; a later tick re-enables Start once the sash is opened further.
            If AVC5_pidFlowSahaOpenPercent < 30 Then
                lblPidFlowSashOpenPercent.BackColor = Color.Red
                lblActiveSashPos.BackColor = Color.Red
                Label33.BackColor = Color.Red
                lblSashOpenAreaToLow.BackColor = Color.Red
                StartFaceVelocityAdjustmentProcedure.Enabled = False
                StartFaceVelocityAdjustmentProcedure.Enabled = False
            Else
                lblPidFlowSashOpenPercent.BackColor = Color.Silver
                Label33.BackColor = Color.Transparent
                lblSashOpenAreaToLow.BackColor = Color.Transparent
                lblActiveSashPos.BackColor = Color.Transparent
                StartFaceVelocityAdjustmentProcedure.Enabled = True
            End If
            SashStartPosition = Val(AVC5_pidFlowSahaOpenPercent)
            ControlOutputStartPosition = Val(AVC5_pidFlowOutput)
            FVAvgPtHigh = 0
            FVAvgPtLow = 100000
            FVAvgPtTotal = 0
            ' Shifts each sample one slot toward index 12, dropping the oldest, before the newest
            ' goes into index 1.
            For i = 12 To 2 Step -1
                FVAvgPt(i) = FVAvgPt(i - 1)
            Next
            FVAvgPt(1) = Val(AVC5_pidFlowFv2)
            For i = 1 To 12
                If FVAvgPt(i) > FVAvgPtHigh Then FVAvgPtHigh = FVAvgPt(i)
                If FVAvgPt(i) < FVAvgPtLow Then FVAvgPtLow = FVAvgPt(i)
                FVAvgPtTotal += FVAvgPt(i)
            Next
            ' Twelve samples minus the highest and lowest leave ten. Example: ten readings of 100
            ' plus 120 and 80 total 1200, and (1200-200)/10 = 100. The result is rounded into an
            ' Integer.
            FVAvg = (FVAvgPtTotal - (FVAvgPtHigh + FVAvgPtLow)) / 10
            txtDisplayedFv.Text = ConvertFpmToUiVelUnits(FVAvg)
            RefreshScreenData()
        End If
    End Sub

    Private Sub StartFaceVelocityAdjustmentProcedure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartFaceVelocityAdjustmentProcedure.Click
        ' Start disables itself; the timer tick enables it again when the sash is open enough.
        sender.enabled = False
        cmdEnd.Enabled = True
        cmdSaveToDisk.Visible = False
        pbFaceVelocityAjdustRunning.Visible = True
        SashStartPosition = AVC5_pidFlowSahaOpenPercent
        ControlOutputStartPosition = AVC5_pidFlowOutput
        txtMeasuredFv.Text = ""
        txtVelocityAdjustPercent.Text = ""
        txtMeasuredFv.Enabled = False

        ' Reseeds the buffer so an earlier run's samples do not bias the new average.
        For i = 0 To 12
            FVAvgPt(i) = Val(AVC5_pidFlowFv2)
        Next
        ' Checking the box starts the timer, which begins polling and averaging.
        chkPollForMeasuredData.Checked = True
    End Sub

    Private Sub cmdResetOffsetToZero_Click(sender As Object, e As EventArgs) Handles cmdResetOffsetToZero.Click
        ResetOffsetToZero()
    End Sub


    Private Sub frmAVC_VelAdjust_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        ' Polling resumes when the form's location changes, after Move has stopped it.
        tmrPollForMeasuredData.Start()
    End Sub

    Private Sub frmVelAdjust_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        chkPollForMeasuredData.Checked = False
    End Sub

    ''' <summary>
    ''' Stops polling and rereads the sash definition so that the fields written back are current.
    ''' It asks for confirmation and writes an offset of "0" only when the message form returns
    ''' Abort.
    ''' </summary>
    Friend Sub ResetOffsetToZero()
        chkPollForMeasuredData.Checked = False
        StartFaceVelocityAdjustmentProcedure.Visible = True
        pbFaceVelocityAjdustRunning.Visible = False
        txtMeasuredFv.Text = ""
        txtVelocityAdjustPercent.Text = ""
        txtMeasuredFv.Enabled = False
        AVC5_sashDef()
        WaitTicker(10)
        DialogResult = openMessageForm("Reset Velocity Adjust To Zero. Are You Sure?", PublicMessageOptions.YESNO, "Reset Velocity Adjustment")
        If DialogResult = System.Windows.Forms.DialogResult.Abort Then
            ' The zero goes through txtVelocityAdjust so that v8 is loaded the same way
            ' UpdateController loads it.
            txtVelocityAdjust.Text = "0"
            v1 = AVC5_sashDefMaxVertWidthFt
            v2 = AVC5_sashDefMaxVertHeightFt
            v3 = AVC5_sashDefAirFoilSlotHeightFt
            v4 = AVC5_sashDefBypassSlotHeightFt
            v5 = AVC5_sashDefMaxHorzWidthFt
            v6 = AVC5_sashDefMaxHorzHeightFt
            v7 = AVC5_sashDefSashMode
            v8 = txtVelocityAdjust.Text
            v9 = AVC5_sashDefSashSensorFaultEnable
            V10 = AVC5_sashDefMaxVertOpenRaw
            v11 = AVC5_sashDefMinVertOpenRaw
            v12 = AVC5_sashDefMaxHorzOpenRaw
            v13 = AVC5_sashDefMinHorzOpenRaw
            v14 = AVC5_sashDefVertSashSensors
            Write_AVC5_sashDef()
            WaitTicker(10)
            Dim msg As String
            msg = "Face Velocity Adjust Has Been Reset"
            openMessageForm(msg, PublicMessageOptions.INFORMATION, "Reset Applied")
        End If
    End Sub

    Private Sub cmdEnd_Click(sender As System.Object, e As System.EventArgs) Handles cmdEnd.Click
        ' End stops polling and unlocks the measured-velocity box, which freezes the displayed
        ' average while the hand-measured value is typed.
        sender.enabled = False
        pnlTraverseInput.Enabled = True
        StartFaceVelocityAdjustmentProcedure.Visible = True
        pbFaceVelocityAjdustRunning.Visible = False
        chkPollForMeasuredData.Checked = False
        txtMeasuredFv.Enabled = True

    End Sub

    Friend Sub SaveCalDataToDisk()
        'save csv file
        Dim myDelayTime As Integer = SleepX
        ' Closes file number 1 first so that FileOpen below can reuse it.
        FileSystem.FileClose(1)

        Dim OldPollStatus As Boolean = AutopollEnable
        Dim vFilenamePathWithExtension As String
        Dim msg As String
        Dim vFileExists As Boolean
        frmAVC_System.SaveFileDialog1.Filter = ("*.csv|*.csv" _
                    + ("|" _
                    + ("*.*" + ("|*.*" + ""))))

        frmAVC_System.SaveFileDialog1.FileName = ""
        frmAVC_System.SaveFileDialog1.ShowDialog()
        ' An empty file name means the dialog was cancelled, and nothing is written.
        If (frmAVC_System.SaveFileDialog1.FileName = "") Then
            Return
        End If
        vFilenamePathWithExtension = frmAVC_System.SaveFileDialog1.FileName
        If My.Computer.FileSystem.FileExists(vFilenamePathWithExtension) Then
            vFileExists = True
        Else
            vFileExists = False
        End If
        ' Append mode creates a missing file; the column header is written only when the file did
        ' not exist before, so repeated saves add rows under one header.
        FileSystem.FileOpen(1, vFilenamePathWithExtension, OpenMode.Append)
        If Not vFileExists Then
            msg = "S/N,Model Number,Tag Name,BACnet Device Id,Calculated Offset,Velocity Displayed,Velocity Measured %,Velocity Adjustment %,Sash Open %,Hood Open Area,Airflow Volume Setpoint,Airflow Volume Measured,Control Output %,Valve Position Open %"
            PrintLine(1, msg)
        End If
        ' Each field has its line breaks removed so that one record stays on one line. The
        ' adjustment percent goes through Val, so "10%" is written as 10 and "OVR" as 0.
        msg = Val(ElecSerialNumber).ToString & "," _
            & DevModelString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & DevTagString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & BACnetDeviceId & "," _
            & lblExistingOffset.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblPidFlowFv2.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & txtMeasuredFv.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & Val(txtVelocityAdjustPercent.Text).ToString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblPidFlowSashOpenPercent.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblHoodTotalOpenArea.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblPidFlowSetpoint.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblFlow.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblPidFlowOutput.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "") & "," _
            & lblAiPoll4Scaled.Text.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, "")

        PrintLine(1, msg)
        FileSystem.FileClose(1)
    End Sub
    Private Sub cmdSaveToDisk_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveToDisk.Click
        SaveCalDataToDisk()
    End Sub

    ''' <summary>
    ''' Requests each controller value in turn, waiting WaitTime between requests so that each reply
    ''' can arrive before the next request is sent.
    ''' </summary>
    Private Sub GetMeasuredData()
        AVC5_AiPoll_2()
        WaitTicker(WaitTime)
        AVC5_AiPoll_3()
        WaitTicker(WaitTime)
        AVC5_AiPoll_4()
        WaitTicker(WaitTime)
        AVC5_diPoll()
        WaitTicker(WaitTime)
        AVC5_doSet()
        WaitTicker(WaitTime)
        rawHz()
        WaitTicker(WaitTime)
        AVC5_flow()
        WaitTicker(WaitTime)
        AVC5pidFlow()
        WaitTicker(WaitTime)
        AVC5_vavCfg_0()
        WaitTicker(WaitTime)
        AVC5_vavCfg_1()
        WaitTicker(WaitTime)
        AVC5_vavCfg_2()
        WaitTicker(WaitTime)
        AVC5_vavCfg_3()
        WaitTicker(WaitTime)
        AVC5_cfmAlrm()
        WaitTicker(WaitTime)
        AVC5_devAlrm()
        WaitTicker(WaitTime)
        AVC5_aoPoll_1()
        WaitTicker(WaitTime)
        AVC5_aoPoll_2()
        WaitTicker(WaitTime)
        AVC5_aoPoll_3()
        WaitTicker(WaitTime)
        AVC5_sashDef()
        WaitTicker(WaitTime)


    End Sub

    Private Sub frmAVC_VelAdjust_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' Polling stops while the form is being dragged and restarts through LocationChanged.
        tmrPollForMeasuredData.Stop()
    End Sub
End Class
