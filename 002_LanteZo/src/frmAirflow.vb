''' <summary>
''' Shows and edits the controller's airflow calibration, active sensor count, LFEC on/off
''' thresholds, CFM adjustment and full-scale settings, alongside live per-sensor frequency and
''' total flow. RefreshScreenData calls the shared read routines, which fill module-level values,
''' and copies those values into the text boxes, converting CFM to the current UI units.
''' UpdateControllerAirflow does the reverse: it loads the shared v1–v5 slots, calls one Write_
''' routine per group, then reads everything back. PollForData is cleared during both bulk passes so
''' the timer tick skips its own reads, and the timer runs only while the form is active. Typing in
''' an editable box turns it yellow and reveals the update commands until the next full refresh.
''' </summary>
Public Class frmAirflow
    ''' <summary>
    ''' Hysteresis state per sensor, used by ActiveSensorTest and kept between timer ticks; indices
    ''' 1 to 4 are used, so index 0 stays unused.
    ''' </summary>
    Private SensorPriorState(4) As Boolean
    Private SensorCurrentState(4) As Boolean
    ''' <summary>
    ''' Reloads all values each time the form gains focus. Factory mode decides whether the LFEC
    ''' percent fields and their labels are shown and whether pnlEnable accepts input. The timer is
    ''' then started, so live polling runs only while this form is active.
    ''' </summary>
    Private Sub frmAirflow_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        RefreshScreenData()
        If FactoryMode Then
            pnlEnable.Enabled = True
            Label15.Visible = True
            Label31.Visible = True
            Label25.Visible = True
            Label32.Visible = True
            txtSensorPair1LfecPercent.Visible = True
            txtSensorPair2LfecPercent.Visible = True
        Else
            pnlEnable.Enabled = False
            Label15.Visible = False
            Label31.Visible = False
            Label25.Visible = False
            Label32.Visible = False
            txtSensorPair1LfecPercent.Visible = False
            txtSensorPair2LfecPercent.Visible = False
        End If
        tmrUpdateData.Enabled = True
    End Sub

    Private Sub frmAirflow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        RefreshScreenData()
    End Sub
    ''' <summary>
    ''' Stopping the timer here pairs with the restart in Activated, so a background form issues no
    ''' sensor reads.
    ''' </summary>
    Private Sub frmAirflow_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        tmrUpdateData.Enabled = False
    End Sub

    Private Sub frmAirflow_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        RefreshScreenData()
    End Sub
    ''' <summary>
    ''' Reads every airflow group from the controller, then repopulates the screen from the values
    ''' those reads left behind. PollForData is held False for the whole read sequence so a timer
    ''' tick arriving meanwhile skips rawHz and flowStatus rather than interleaving its requests.
    ''' </summary>
    Friend Sub RefreshScreenData()
        PollForData = False
        flowStatus()
        cfmCal_0()
        cfmCal_1()
        actCh()
        fCut()
        lfecOn()
        lfecOff()
        adjCfm()
        maxCfm()
        PollForData = True

        Label2.Text = UiUnitsText
        Label7.Text = UiUnitsText
        Label29.Text = UiUnitsText
        Label30.Text = UiUnitsText
        Label33.Text = UiUnitsText
        Label38.Text = UiUnitsText

        ' Calibration CFM values go through ConvertCfmToUiUnits, while Hz values are shown raw;
        ' UpdateControllerAirflow applies the inverse conversion to the same boxes.
        txtCh1HighCfm.Text = ConvertCfmToUiUnits(CfmCal0Ch1_2HighCfm)
        txtCh1HighHz.Text = CfmCal0Ch1_2HighHz
        txtCh1LowCfm.Text = ConvertCfmToUiUnits(CfmCal0Ch1_2LowCfm)
        txtCh1LowHz.Text = CfmCal0Ch1_2LowHz

        txtCh2HighCfm.Text = ConvertCfmToUiUnits(CfmCal1Ch3_4HighCfm)
        txtCh2HighHz.Text = CfmCal1Ch3_4HighHz
        txtCh2LowCfm.Text = ConvertCfmToUiUnits(CfmCal1Ch3_4LowCfm)
        txtCh2LowHz.Text = CfmCal1Ch3_4LowHz

        txtMeasuredFlow.Text = ConvertCfmToUiUnits(TotalFlowCfm)
        txtNumberOfActiveSensors.Text = ActiveChannels

        ' With more than two active sensors both pairs contribute, so full scale is the sum, e.g.
        ' 500 + 300 = 800 CFM before unit conversion. Val makes that addition numeric rather than
        ' textual; with two or fewer sensors only pair 1 counts.
        If ActiveChannels > 2 Then
            txtAvcFullScale.Text = ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4))
        Else
            txtAvcFullScale.Text = ConvertCfmToUiUnits(maxCfm1_2)
        End If

        txtSensor1LfecOffAt.Text = lfecOff1
        txtSensor1LfecOnAt.Text = lfecOn1
        txtSensor1MeasuredHz.Text = RawHz1

        txtSensor2LfecOffAt.Text = lfecOff2
        txtSensor2LfecOnAt.Text = lfecOn2
        txtSensor2MeasuredHz.Text = RawHz2

        txtSensor3LfecOffAt.Text = lfecOff3
        txtSensor3LfecOnAt.Text = lfecOn3
        txtSensor3MeasuredHz.Text = RawHz3

        txtSensor4LfecOffAt.Text = lfecOff4
        txtSensor4LfecOnAt.Text = lfecOn4
        txtSensor4MeasuredHz.Text = RawHz4

        ' The controller holds adjustment and cutoff ratio as fractions, and the screen shows them
        ' as percents, e.g. 0.05 appears as 5. The write path divides by 100 to undo this.
        txtSensorPair1CfmAdjust.Text = adjCfm0 * 100
        txtSensorPair1FullScaleCfm.Text = ConvertCfmToUiUnits(maxCfm1_2)
        txtSensorPair1LfecPercent.Text = Hi_LoCutoffRatio1_2 * 100

        txtSensorPair2CfmAdjust.Text = adjCfm1 * 100
        txtSensorPair2FullScaleCfm.Text = ConvertCfmToUiUnits(maxCfm3_4)
        txtSensorPair2LfecPercent.Text = Hi_LoCutoffRatio3_4 * 100

        ' Total Hz is rebuilt from the displayed text, so an empty or non-numeric box counts as 0
        ' through Val.
        txtTotalHz.Text = Val(txtSensor1MeasuredHz.Text) + Val(txtSensor2MeasuredHz.Text) + Val(txtSensor3MeasuredHz.Text) + Val(txtSensor4MeasuredHz.Text)

        ' White backgrounds clear the yellow edit markers left by ShowUpdate, and hiding the
        ' update button ends the pending-edit state. Together these mean the screen now matches
        ' the controller.
        txtNumberOfActiveSensors.BackColor = System.Drawing.Color.White
        txtCh1LowCfm.BackColor = System.Drawing.Color.White
        txtCh1LowHz.BackColor = System.Drawing.Color.White
        txtCh1HighCfm.BackColor = System.Drawing.Color.White
        txtCh1HighHz.BackColor = System.Drawing.Color.White
        txtCh2LowCfm.BackColor = System.Drawing.Color.White
        txtCh2LowHz.BackColor = System.Drawing.Color.White
        txtCh2HighCfm.BackColor = System.Drawing.Color.White

        txtCh2HighHz.BackColor = System.Drawing.Color.White
        txtSensor1LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor1LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensor2LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor2LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensor3LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor3LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensor4LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor4LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensorPair1LfecPercent.BackColor = System.Drawing.Color.White
        txtSensorPair1CfmAdjust.BackColor = System.Drawing.Color.White
        txtSensorPair1FullScaleCfm.BackColor = System.Drawing.Color.White
        txtSensorPair2LfecPercent.BackColor = System.Drawing.Color.White
        txtSensorPair2CfmAdjust.BackColor = System.Drawing.Color.White
        txtSensorPair2FullScaleCfm.BackColor = System.Drawing.Color.White

        txtSensorPair2LfecPercent.BackColor = System.Drawing.Color.White
        txtSensorPair1LfecPercent.BackColor = System.Drawing.Color.White
        cmdUpdateControllerView.Visible = False


        ' The second valve panel matters only for sensors 3 and 4, so the form widens to 850 to
        ' show it and narrows to 564 when it is hidden.
        If Val(ActiveChannels) > 2 Then
            pnlValve2.Visible = True
            Me.Width = 850
        Else
            pnlValve2.Visible = False
            Me.Width = 564
        End If

    End Sub

    ''' <summary>
    ''' Both sides of the check are in UI units, so they compare directly. Full scale must be
    ''' strictly above the high calibration point, e.g. 400 against 400 is rejected and nothing is
    ''' written.
    ''' </summary>
    Private Sub cmdUpdateControllerView_Click(sender As Object, e As EventArgs) Handles cmdUpdateControllerView.Click
        If Val(txtSensorPair1FullScaleCfm.Text) <= Val(txtCh1HighCfm.Text) Then
            openMessageForm("Full Scale must be greater than the High CFM Calibration Point", Nothing, "")
            Exit Sub
        End If
        UpdateControllerAirflow()
        ' Set only after all writes have been issued, to record that the controller has values not
        ' yet committed to flash.
        NeedToCommitToFlash = True


        ' UpdateControllerAirflow has already refreshed the screen; these assignments whiten the
        ' same boxes again.
        txtNumberOfActiveSensors.BackColor = System.Drawing.Color.White
        txtCh1LowCfm.BackColor = System.Drawing.Color.White
        txtCh1LowHz.BackColor = System.Drawing.Color.White
        txtCh1HighCfm.BackColor = System.Drawing.Color.White
        txtCh1HighHz.BackColor = System.Drawing.Color.White
        txtCh2LowCfm.BackColor = System.Drawing.Color.White
        txtCh2LowHz.BackColor = System.Drawing.Color.White
        txtCh2HighCfm.BackColor = System.Drawing.Color.White

        txtCh2HighHz.BackColor = System.Drawing.Color.White
        txtSensor1LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor1LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensor2LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor2LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensor3LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor3LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensor4LfecOnAt.BackColor = System.Drawing.Color.White
        txtSensor4LfecOffAt.BackColor = System.Drawing.Color.White
        txtSensorPair1LfecPercent.BackColor = System.Drawing.Color.White
        txtSensorPair1CfmAdjust.BackColor = System.Drawing.Color.White
        txtSensorPair1FullScaleCfm.BackColor = System.Drawing.Color.White
        txtSensorPair2LfecPercent.BackColor = System.Drawing.Color.White
        txtSensorPair2CfmAdjust.BackColor = System.Drawing.Color.White
        txtSensorPair2FullScaleCfm.BackColor = System.Drawing.Color.White

        txtSensorPair2LfecPercent.BackColor = System.Drawing.Color.White
        txtSensorPair1LfecPercent.BackColor = System.Drawing.Color.White

    End Sub
    ''' <summary>
    ''' Each Write_ routine takes its arguments from the shared v1–v5 slots, so every group must be
    ''' assigned immediately before its call; the next group overwrites the slots. Reordering an
    ''' assignment past its Write_ call would send another group's values.
    ''' </summary>
    Private Sub UpdateControllerAirflow()
        PollForData = False

        ' v1 selects the calibration table: "0" holds sensors 1/2 and "1" holds sensors 3/4. CFM
        ' points are converted back from UI units before sending.
        v1 = "0"
        v2 = txtCh1LowHz.Text
        v3 = ConvertUiUnitsToCfm(txtCh1LowCfm.Text)
        v4 = txtCh1HighHz.Text
        v5 = ConvertUiUnitsToCfm(txtCh1HighCfm.Text)
        Write_cfmCal_0()

        v1 = "1"
        v2 = txtCh2LowHz.Text
        v3 = ConvertUiUnitsToCfm(txtCh2LowCfm.Text)
        v4 = txtCh2HighHz.Text
        v5 = ConvertUiUnitsToCfm(txtCh2HighCfm.Text)
        Write_cfmCal_1()

        v1 = txtNumberOfActiveSensors.Text
        Write_actCh()


        ' Percent text becomes a fraction string, e.g. "25" gives " .25", because Str pads
        ' positive numbers with a leading space. The MinFreq values are not editable here and are
        ' sent back exactly as last read.
        v1 = Str(Val(txtSensorPair1LfecPercent.Text) / 100)
        v2 = Str(Val(txtSensorPair2LfecPercent.Text) / 100)
        v3 = MinFreq1_2
        v4 = MinFreq3_4
        Write_fCut()

        v1 = txtSensor1LfecOnAt.Text
        v2 = txtSensor2LfecOnAt.Text
        v3 = txtSensor3LfecOnAt.Text
        v4 = txtSensor4LfecOnAt.Text
        Write_lfecOn()

        v1 = txtSensor1LfecOffAt.Text
        v2 = txtSensor2LfecOffAt.Text
        v3 = txtSensor3LfecOffAt.Text
        v4 = txtSensor4LfecOffAt.Text
        Write_lfecOff()

        ' Same percent-to-fraction conversion as the cutoff ratios, so an adjustment of -10 is
        ' sent as -.1.
        v1 = Str(Val(txtSensorPair1CfmAdjust.Text) / 100)
        v2 = Str(Val(txtSensorPair2CfmAdjust.Text) / 100)
        Write_adjCfm()

        v1 = ConvertUiUnitsToCfm(txtSensorPair1FullScaleCfm.Text)
        v2 = ConvertUiUnitsToCfm(txtSensorPair2FullScaleCfm.Text)
        Write_maxCfm()

        ' Polling resumes and everything is read back, so the boxes show what the controller now
        ' reports, not what was typed.
        PollForData = True
        RefreshScreenData()

    End Sub

    Private Sub txtSensorPair1LfecPercent_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensorPair2LfecPercent_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensorPair1CfmAdjust_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensorPair1CfmAdjust.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensorPair2CfmAdjust_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensorPair2CfmAdjust.KeyDown
        ShowUpdate(sender)
    End Sub
    ''' <summary>
    ''' Discards pending edits by reloading from the controller and hides both update commands.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(sender As Object, e As EventArgs) Handles cmdUpdateScreen.Click

        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerView.Visible = False
    End Sub
    ''' <summary>
    ''' Only the live measurements are refreshed, leaving edited settings untouched.
    ''' ActiveSensorTest runs on every tick even when polling is paused, using whatever the text
    ''' boxes currently hold.
    ''' </summary>
    Private Sub tmrUpdateData_Tick(sender As Object, e As EventArgs) Handles tmrUpdateData.Tick

        If PollForData = True Then
            rawHz()
            flowStatus()
            txtMeasuredFlow.Text = ConvertCfmToUiUnits(TotalFlowCfm)

            txtSensor1MeasuredHz.Text = RawHz1
            txtSensor2MeasuredHz.Text = RawHz2
            txtSensor3MeasuredHz.Text = RawHz3
            txtSensor4MeasuredHz.Text = RawHz4

            txtTotalHz.Text = Val(txtSensor1MeasuredHz.Text) + Val(txtSensor2MeasuredHz.Text) + Val(txtSensor3MeasuredHz.Text) + Val(txtSensor4MeasuredHz.Text)
        End If
        ActiveSensorTest()
    End Sub
    ''' <summary>
    ''' KeyDown fires for any key, including arrows and Tab, so merely navigating inside a box marks
    ''' it as edited.
    ''' </summary>
    Private Sub txtNumberOfActiveSensors_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNumberOfActiveSensors.KeyDown
        ShowUpdate(sender)

    End Sub
    Private Sub txtFlowFactor_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtFlowUnits_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh1LowCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh1LowCfm.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh1LowHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh1LowHz.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh1HighCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh1HighCfm.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh1HighHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh1HighHz.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh2LowCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh2LowCfm.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh2LowHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh2LowHz.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh2HighCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh2HighCfm.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtCh2HighHz_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCh2HighHz.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor1LfecOnAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor1LfecOnAt.KeyDown
        ShowUpdate(sender)


    End Sub

    Private Sub txtSensor1LfecOffAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor1LfecOffAt.KeyDown
        ShowUpdate(sender)

    End Sub
    Private Sub txtSensor2AmplitudeThreshold_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensor2LfecOnAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor2LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensor2LfecOffAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor2LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor3AmplitudeThreshold_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensor3LfecOnAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor3LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensor3LfecOffAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor3LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor4AmplitudeThreshold_KeyDown(sender As Object, e As KeyEventArgs)
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensor4LfecOnAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor4LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub
    Private Sub txtSensor4LfecOffAt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensor4LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair1FullScaleCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensorPair1FullScaleCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair2FullScaleCfm_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSensorPair2FullScaleCfm.KeyDown
        ShowUpdate(sender)
    End Sub
    ''' <summary>
    ''' Stops the timer explicitly so no tick fires against a closing form.
    ''' </summary>
    Private Sub frmAirflow_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        tmrUpdateData.Stop()
    End Sub

    ''' <summary>
    ''' Load hides both update commands after the first refresh, so they appear only once the user
    ''' edits a value.
    ''' </summary>
    Private Sub frmAirflow_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerView.Visible = False

    End Sub
    ''' <summary>
    ''' Shows, restores and focuses the default instance of the LFEC low-threshold form, whether or
    ''' not it is already open.
    ''' </summary>
    Private Sub csmConfigLFECLowThresholdValues_Click(sender As Object, e As EventArgs) Handles csmConfigLFECLowThresholdValues.Click
        frmLFECLowThresholdConfig.Show()
        frmLFECLowThresholdConfig.WindowState = FormWindowState.Normal
        frmLFECLowThresholdConfig.[Select]()

    End Sub

    ''' <summary>
    ''' Colours each sensor's frequency box with hysteresis between its LFEC on and off thresholds.
    ''' Example with On 50 and Off 30: 60 Hz sets the state True and shows green; a drop to 40 stays
    ''' green; 25 clears the state and shows red. Rising back to 40 stays red until the reading
    ''' exceeds 50. At exactly 30 the state is kept, but the strict comparison shows red.
    ''' </summary>
    Private Sub ActiveSensorTest()
        If Val(txtSensor1MeasuredHz.Text) > Val(txtSensor1LfecOnAt.Text) Then
            SensorPriorState(1) = True
        End If
        If Val(txtSensor1MeasuredHz.Text) < Val(txtSensor1LfecOffAt.Text) Then
            SensorPriorState(1) = False
        End If
        If Val(txtSensor1MeasuredHz.Text) > Val(txtSensor1LfecOffAt.Text) And SensorPriorState(1) = True Then
            txtSensor1MeasuredHz.BackColor = System.Drawing.Color.LightGreen
            txtSensor1MeasuredHz.ForeColor = System.Drawing.Color.Black
        Else
            txtSensor1MeasuredHz.BackColor = System.Drawing.Color.Red
            txtSensor1MeasuredHz.ForeColor = System.Drawing.Color.White
        End If
        If Val(txtSensor2MeasuredHz.Text) > Val(txtSensor2LfecOnAt.Text) Then
            SensorPriorState(2) = True
        End If
        If Val(txtSensor2MeasuredHz.Text) < Val(txtSensor2LfecOffAt.Text) Then
            SensorPriorState(2) = False
        End If
        If Val(txtSensor2MeasuredHz.Text) > Val(txtSensor2LfecOffAt.Text) And SensorPriorState(2) = True Then
            txtSensor2MeasuredHz.BackColor = System.Drawing.Color.LightGreen
            txtSensor2MeasuredHz.ForeColor = System.Drawing.Color.Black
        Else
            txtSensor2MeasuredHz.BackColor = System.Drawing.Color.Red
            txtSensor2MeasuredHz.ForeColor = System.Drawing.Color.White
        End If
        If Val(txtSensor3MeasuredHz.Text) > Val(txtSensor3LfecOnAt.Text) Then
            SensorPriorState(3) = True
        End If
        If Val(txtSensor3MeasuredHz.Text) < Val(txtSensor3LfecOffAt.Text) Then
            SensorPriorState(3) = False
        End If
        If Val(txtSensor3MeasuredHz.Text) > Val(txtSensor3LfecOffAt.Text) And SensorPriorState(3) = True Then
            txtSensor3MeasuredHz.BackColor = System.Drawing.Color.LightGreen
            txtSensor3MeasuredHz.ForeColor = System.Drawing.Color.Black
        Else
            txtSensor3MeasuredHz.BackColor = System.Drawing.Color.Red
            txtSensor3MeasuredHz.ForeColor = System.Drawing.Color.White
        End If
        If Val(txtSensor4MeasuredHz.Text) > Val(txtSensor4LfecOnAt.Text) Then
            SensorPriorState(4) = True
        End If
        If Val(txtSensor4MeasuredHz.Text) < Val(txtSensor4LfecOffAt.Text) Then
            SensorPriorState(4) = False
        End If
        If Val(txtSensor4MeasuredHz.Text) > Val(txtSensor4LfecOffAt.Text) And SensorPriorState(4) = True Then
            txtSensor4MeasuredHz.BackColor = System.Drawing.Color.LightGreen
            txtSensor4MeasuredHz.ForeColor = System.Drawing.Color.Black
        Else
            txtSensor4MeasuredHz.BackColor = System.Drawing.Color.Red
            txtSensor4MeasuredHz.ForeColor = System.Drawing.Color.White
        End If
    End Sub


    ''' <summary>
    ''' Keeps UpdateController's visibility in step with the button, so both appear and disappear
    ''' together wherever the button's Visible is set.
    ''' </summary>
    Private Sub cmdUpdateControllerView_VisibleChanged(sender As Object, e As EventArgs) Handles cmdUpdateControllerView.VisibleChanged
        UpdateController.Visible = cmdUpdateControllerView.Visible
    End Sub

    ''' <summary>
    ''' Routes through the button handler so the full-scale check and flash flag apply here too.
    ''' </summary>
    Private Sub UpdateController_Click(sender As Object, e As EventArgs) Handles UpdateController.Click
        cmdUpdateControllerView_Click(sender, e)
    End Sub

    Private Sub RefreshScreen_Click(sender As Object, e As EventArgs) Handles RefreshScreen.Click
        RefreshScreenData()
    End Sub

    Private Sub txtSensorPair1LfecPercent_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtSensorPair1LfecPercent.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair2LfecPercent_KeyDown1(sender As Object, e As KeyEventArgs) Handles txtSensorPair2LfecPercent.KeyDown
        ShowUpdate(sender)
    End Sub

    ''' <summary>
    ''' Clamps the typed percent to the range -99 to 99 after each keystroke, e.g. 150 becomes "99".
    ''' Non-numeric text reads as 0 through Val and is left as typed.
    ''' </summary>
    Private Sub txtSensorPair1CfmAdjust_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSensorPair1CfmAdjust.KeyUp
        If Val(txtSensorPair1CfmAdjust.Text) < -99 Then
            txtSensorPair1CfmAdjust.Text = "-99"
        End If
        If Val(txtSensorPair1CfmAdjust.Text) > 99 Then
            txtSensorPair1CfmAdjust.Text = "99"
        End If
    End Sub
    Private Sub txtSensorPair2CfmAdjust_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSensorPair2CfmAdjust.KeyUp
        If Val(txtSensorPair2CfmAdjust.Text) < -99 Then
            txtSensorPair2CfmAdjust.Text = "-99"
        End If
        If Val(txtSensorPair2CfmAdjust.Text) > 99 Then
            txtSensorPair2CfmAdjust.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' The untyped parameter is late-bound, so any sender with a BackColor works. The yellow marker
    ''' and visible update button persist until RefreshScreenData resets them.
    ''' </summary>
    Friend Sub ShowUpdate(ByVal sender)
        sender.BackColor = System.Drawing.Color.Yellow
        cmdUpdateControllerView.Visible = True
    End Sub

End Class
