' Shows and edits a controller's airflow setup. RefreshScreenData copies module-level device
' values into the textboxes, converting cfm to the user's units, and resizes the form for two or
' four sensors. Each editable textbox's KeyDown handler passes its sender to ShowUpdate. The
' update button checks full scale against the high calibration point, then UpdateControllerAirflow
' sends each group through the shared v1–v5 variables and Write_ routines before refreshing. The
' timer polls flow and raw Hz only while AutopollEnable is set, and the update path clears that
' flag and DisableControllerDataRequests while it writes.
Partial Public Class frmAVC_Airflow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads every display field from the module variables, replacing anything the user typed. If
    ''' no device is available it returns before touching the screen.
    ''' </summary>
    Friend Sub RefreshScreenData()

        ' Exit if no device is available
        If DeviceAvailable = False Then
            ' With AutopollEnable cleared, tmrUpdateData_Tick stops requesting flow and Hz and
            ' only runs ActiveSensorTest.
            AutopollEnable = False
            Exit Sub
        End If

        ' Set UI units indications
        Label2.Text = UiUnitsText
        Label7.Text = UiUnitsText
        Label29.Text = UiUnitsText
        Label30.Text = UiUnitsText
        Label33.Text = UiUnitsText
        Label38.Text = UiUnitsText

        ' Airflow Control
        '   cfm calibration points
        txtCh1HighCfm.Text = ConvertCfmToUiUnits(CfmCal0Ch1_2HighCfm)
        txtCh1HighHz.Text = CfmCal0Ch1_2HighHz
        txtCh1LowCfm.Text = ConvertCfmToUiUnits(CfmCal0Ch1_2LowCfm)
        txtCh1LowHz.Text = CfmCal0Ch1_2LowHz
        txtCh2HighCfm.Text = ConvertCfmToUiUnits(CfmCal1Ch3_4HighCfm)
        txtCh2HighHz.Text = CfmCal1Ch3_4HighHz
        txtCh2LowCfm.Text = ConvertCfmToUiUnits(CfmCal1Ch3_4LowCfm)
        txtCh2LowHz.Text = CfmCal1Ch3_4LowHz
        txtFlowFactor.Text = AVC5_flFactor
        txtFlowUnits.Text = flUnitsBacnet
        txtMeasuredFlow.Text = ConvertCfmToUiUnits(AVC5_flowValue)
        txtNumberOfActiveSensors.Text = ActiveChannels

        ' Full Scale flow is max cfm at current units
        If ActiveChannels > 2 Then
            ' Val makes the sum numeric whatever type the two values hold. Example: with 4 active
            ' channels and pair values 400 and 300, full scale is 700 cfm before unit conversion.
            ' With 1 or 2 channels only the first pair's 400 counts.
            txtAvcFullScale.Text = ConvertCfmToUiUnits(Val(maxCfm1_2) + Val(maxCfm3_4))
        Else
            txtAvcFullScale.Text = ConvertCfmToUiUnits(maxCfm1_2)
        End If 'ActiveChannels > 2 Then

        ' Sensor pair 1
        txtSensor1LfecOffAt.Text = lfecOff1
        txtSensor1LfecOnAt.Text = lfecOn1
        txtSensor1MeasuredHz.Text = RawHz1

        ' Sensor pair 2
        txtSensor2LfecOffAt.Text = lfecOff2
        txtSensor2LfecOnAt.Text = lfecOn2
        txtSensor2MeasuredHz.Text = RawHz2

        ' Sensor pair 3
        txtSensor3LfecOffAt.Text = lfecOff3
        txtSensor3LfecOnAt.Text = lfecOn3
        txtSensor3MeasuredHz.Text = RawHz3

        ' Sensor pair 4
        txtSensor4LfecOffAt.Text = lfecOff4
        txtSensor4LfecOnAt.Text = lfecOn4
        txtSensor4MeasuredHz.Text = RawHz4

        ' Sensor Pair values
        txtSensorPair1CfmAdjust.Text = adjCfm0 * 100
        txtSensorPair1FullScaleCfm.Text = ConvertCfmToUiUnits(maxCfm1_2)
        txtSensorPair1LfecPercent.Text = Hi_LoCutoffRatio1_2 * 100
        txtSensorPair2CfmAdjust.Text = adjCfm1 * 100
        txtSensorPair2FullScaleCfm.Text = ConvertCfmToUiUnits(maxCfm3_4)
        txtSensorPair2LfecPercent.Text = Hi_LoCutoffRatio3_4 * 100

        ' Total Hz
        txtTotalHz.Text = Val(txtSensor1MeasuredHz.Text) + Val(txtSensor2MeasuredHz.Text) + Val(txtSensor3MeasuredHz.Text) + _
            Val(txtSensor4MeasuredHz.Text)

        ' Set textbox backcolors back to white
        txtNumberOfActiveSensors.BackColor = Color.White
        txtFlowFactor.BackColor = Color.White
        txtFlowUnits.BackColor = Color.White
        txtCh1LowCfm.BackColor = Color.White
        txtCh1LowHz.BackColor = Color.White
        txtCh1HighCfm.BackColor = Color.White
        txtCh1HighHz.BackColor = Color.White
        txtCh2LowCfm.BackColor = Color.White
        txtCh2LowHz.BackColor = Color.White
        txtCh2HighCfm.BackColor = Color.White
        txtCh2HighHz.BackColor = Color.White
        txtSensor1AmplitudeThreshold.BackColor = Color.White
        txtSensor1LfecOnAt.BackColor = Color.White
        txtSensor1LfecOffAt.BackColor = Color.White
        txtSensor2AmplitudeThreshold.BackColor = Color.White
        txtSensor2LfecOnAt.BackColor = Color.White
        txtSensor2LfecOffAt.BackColor = Color.White
        txtSensor3AmplitudeThreshold.BackColor = Color.White
        txtSensor3LfecOnAt.BackColor = Color.White
        txtSensor3LfecOffAt.BackColor = Color.White
        txtSensor4AmplitudeThreshold.BackColor = Color.White
        txtSensor4LfecOnAt.BackColor = Color.White
        txtSensor4LfecOffAt.BackColor = Color.White
        txtSensorPair1LfecPercent.BackColor = Color.White
        txtSensorPair1CfmAdjust.BackColor = Color.White
        txtSensorPair1FullScaleCfm.BackColor = Color.White
        txtSensorPair2LfecPercent.BackColor = Color.White
        txtSensorPair2CfmAdjust.BackColor = Color.White
        txtSensorPair2FullScaleCfm.BackColor = Color.White
        txtSensorPair2LfecPercent.BackColor = Color.White
        txtSensorPair1LfecPercent.BackColor = Color.White

        ' Disable update controller button
        cmdUpdateControllerView.Visible = False

        ' Three or more active channels show the second valve panel and widen the form to 850;
        ' otherwise the panel is hidden and the width is 564. Example: "4" shows the panel, "2" or
        ' "0" hides it.
        If Val(ActiveChannels) > 2 Then
            ' 4 valves
            pnlValve2.Visible = True
            Me.Width = 850

        Else
            ' single valve or no channels
            pnlValve2.Visible = False
            Me.Width = 564
        End If

    End Sub

    ''' <summary>
    ''' Checks the values before sending anything. Pair 1 full scale must be strictly above the
    ''' channel 1 high cfm point, compared as typed in user units, so 500 against 500 is rejected
    ''' and nothing is written. Only pair 1 is checked.
    ''' </summary>
    Private Sub cmdUpdateControllerView_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateControllerView.Click

        If Val(txtSensorPair1FullScaleCfm.Text) <= Val(txtCh1HighCfm.Text) Then
            openMessageForm("AVC Full Scale must be greater than the High CFM Calibration Point", Nothing, "")
            Exit Sub

        End If

        ' Saves both flags, forces polling and data requests off during the writes, then restores
        ' them. The restore runs after UpdateControllerAirflow, so the earlier AutopollEnable
        ' state overrides the True that routine sets at its end.
        Dim temp1 As Boolean = DisableControllerDataRequests
        Dim temp2 As Boolean = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateControllerAirflow()

        DisableControllerDataRequests = temp1
        AutopollEnable = temp2

        ' Only raises the flag after the writes; this handler does not commit anything itself.
        NeedToCommitToFlash = True

        ' Set textbox backcolors back to white
        txtNumberOfActiveSensors.BackColor = Color.White
        txtFlowFactor.BackColor = Color.White
        txtFlowUnits.BackColor = Color.White
        txtCh1LowCfm.BackColor = Color.White
        txtCh1LowHz.BackColor = Color.White
        txtCh1HighCfm.BackColor = Color.White
        txtCh1HighHz.BackColor = Color.White
        txtCh2LowCfm.BackColor = Color.White
        txtCh2LowHz.BackColor = Color.White
        txtCh2HighCfm.BackColor = Color.White
        txtCh2HighHz.BackColor = Color.White
        txtSensor1AmplitudeThreshold.BackColor = Color.White
        txtSensor1LfecOnAt.BackColor = Color.White
        txtSensor1LfecOffAt.BackColor = Color.White
        txtSensor2AmplitudeThreshold.BackColor = Color.White
        txtSensor2LfecOnAt.BackColor = Color.White
        txtSensor2LfecOffAt.BackColor = Color.White
        txtSensor3AmplitudeThreshold.BackColor = Color.White
        txtSensor3LfecOnAt.BackColor = Color.White
        txtSensor3LfecOffAt.BackColor = Color.White
        txtSensor4AmplitudeThreshold.BackColor = Color.White
        txtSensor4LfecOnAt.BackColor = Color.White
        txtSensor4LfecOffAt.BackColor = Color.White
        txtSensorPair1LfecPercent.BackColor = Color.White
        txtSensorPair1CfmAdjust.BackColor = Color.White
        txtSensorPair1FullScaleCfm.BackColor = Color.White
        txtSensorPair2LfecPercent.BackColor = Color.White
        txtSensorPair2CfmAdjust.BackColor = Color.White
        txtSensorPair2FullScaleCfm.BackColor = Color.White
        txtSensorPair2LfecPercent.BackColor = Color.White
        txtSensorPair1LfecPercent.BackColor = Color.White

        ' Close form if warning option set
        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Sends every editable group in a fixed order. Each step loads the shared v1–v5 variables,
    ''' calls one Write_ routine, then waits 10 ticks. Because the v variables are reused, each
    ''' Write_ call must come before the next group overwrites them.
    ''' </summary>
    Private Sub UpdateControllerAirflow()

        ' Update by writing all new fields
        AutopollEnable = False

        ' Update Main Fields tab
        v1 = 0
        ' v1 = 0 selects the first calibration set (channels 1 and 2). v2 to v5 are low Hz, low
        ' cfm, high Hz and high cfm, with cfm converted from user units back to cfm.
        v2 = txtCh1LowHz.Text
        v3 = ConvertUiUnitsToCfm(txtCh1LowCfm.Text)
        v4 = txtCh1HighHz.Text
        v5 = ConvertUiUnitsToCfm(txtCh1HighCfm.Text)
        Write_cfmCal_0()
        WaitTicker(10)

        ' v1 = 1 selects the second calibration set, filled from the channel 2 boxes.
        v1 = 1
        v2 = txtCh2LowHz.Text
        v3 = ConvertUiUnitsToCfm(txtCh2LowCfm.Text)
        v4 = txtCh2HighHz.Text
        v5 = ConvertUiUnitsToCfm(txtCh2HighCfm.Text)
        Write_cfmCal_1()
        WaitTicker(10)

        ' Set number of active sensors
        If Val(txtNumberOfActiveSensors.Text) > 4 Then
            ' Clamps the sensor count and writes the corrected value back into the box before
            ' sending. "6" becomes 4. "0", blank or non-numeric text gives Val 0, which becomes 2,
            ' not 1. A value of 1 to 4 is sent unchanged.
            txtNumberOfActiveSensors.Text = 4
        ElseIf Val(txtNumberOfActiveSensors.Text) < 1 Then
            txtNumberOfActiveSensors.Text = 2
        End If

        v1 = txtNumberOfActiveSensors.Text
        Write_actCh()
        WaitTicker(10)

        ' Converts percentages back to fractions, so "15" becomes 0.15. Str puts a leading space
        ' before non-negative values. v3 and v4 are blanked so they no longer hold channel 2
        ' calibration values from the earlier write.
        v1 = Str(Val(txtSensorPair1LfecPercent.Text) / 100)
        v2 = Str(Val(txtSensorPair2LfecPercent.Text) / 100)
        v3 = ""
        v4 = ""
        Write_fCut()
        WaitTicker(10)

        v1 = txtFlowFactor.Text
        Write_AVC5_flFact()
        WaitTicker(10)

        v1 = txtFlowUnits.Text
        ' Only the BACnet flow units come from the screen. The velocity and display settings are
        ' sent back as currently stored.
        v2 = AVC5_BacNetVelUnits
        v3 = AVC5_DisplayVolUnits
        v4 = AVC5_DisplayVelUnits
        v5 = AVC5_FhDisplayMode
        Write_AVC5_flUnits()
        WaitTicker(10)

        ' All four sensors' thresholds are sent regardless of how many sensors are active.
        v1 = txtSensor1LfecOnAt.Text
        v2 = txtSensor2LfecOnAt.Text
        v3 = txtSensor3LfecOnAt.Text
        v4 = txtSensor4LfecOnAt.Text
        Write_lfecOn()
        WaitTicker(10)

        v1 = txtSensor1LfecOffAt.Text
        v2 = txtSensor2LfecOffAt.Text
        v3 = txtSensor3LfecOffAt.Text
        v4 = txtSensor4LfecOffAt.Text
        Write_lfecOff()
        WaitTicker(10)

        ' Same percent-to-fraction conversion as the cutoff values: "-5" is sent as -0.05.
        v1 = Str(Val(txtSensorPair1CfmAdjust.Text) / 100)
        v2 = Str(Val(txtSensorPair2CfmAdjust.Text) / 100)
        Write_adjCfm()
        WaitTicker(10)

        ' Full scale boxes are in user units and are converted back to cfm before sending.
        v1 = ConvertUiUnitsToCfm(txtSensorPair1FullScaleCfm.Text)
        v2 = ConvertUiUnitsToCfm(txtSensorPair2FullScaleCfm.Text)
        Write_AVC5_maxCfm()
        WaitTicker(10)

        AutopollEnable = True

        ' Re-enables polling and repaints all boxes from the module variables. This also hides the
        ' update button and resets box colours.
        RefreshScreenData()

    End Sub

    ''' <summary>
    ''' Every key press in an editable box, including navigation keys, calls ShowUpdate with that
    ''' box. The same pattern repeats for each editable field below.
    ''' </summary>
    Private Sub txtSensorPair1LfecPercent_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1LfecPercent.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair2LfecPercent_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair2LfecPercent.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair1CfmAdjust_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1CfmAdjust.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair2CfmAdjust_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair2CfmAdjust.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub ControllerInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ControllerInformationToolStripMenuItem.Click
        frmAVC_SelectFormToDisplay.Show()
    End Sub

    ''' <summary>
    ''' Discards unsent edits by reloading device values, then hides both update buttons.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(sender As System.Object, e As System.EventArgs) Handles cmdUpdateScreen.Click
        RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerView.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Timer poll. It refreshes only the measured flow and Hz boxes, so text being edited in other
    ''' boxes is not overwritten between updates.
    ''' </summary>
    Private Sub tmrUpdateData_Tick(sender As System.Object, e As System.EventArgs) Handles tmrUpdateData.Tick

        ' Skip out if auto-fill not enabled
        If AutopollEnable = False Then
            ' ActiveSensorTest still runs while polling is off, so it is called on both paths.
            ActiveSensorTest()
            Exit Sub
        End If

        ' Requests airflow and temperature data
        AVC5_flow()
        ' The flow request comes first and raw Hz second, with a 10-tick wait after each before
        ' the values are read back from AVC5_flowValue and RawHz1–4.
        WaitTicker(10)

        ' Requests sensor data
        rawHz()
        WaitTicker(10)

        ' Update measured flow textbox
        txtMeasuredFlow.Text = ConvertCfmToUiUnits(AVC5_flowValue)

        ' Update sensor Hz data
        txtSensor1MeasuredHz.Text = RawHz1
        txtSensor2MeasuredHz.Text = RawHz2
        txtSensor3MeasuredHz.Text = RawHz3
        txtSensor4MeasuredHz.Text = RawHz4

        ' Total Hz
        txtTotalHz.Text = Val(txtSensor1MeasuredHz.Text) + Val(txtSensor2MeasuredHz.Text) + Val(txtSensor3MeasuredHz.Text) + _
            Val(txtSensor4MeasuredHz.Text)

        ' Runs after the Hz boxes and total are updated.
        ActiveSensorTest()

    End Sub


    ''' <summary>
    ''' Same KeyDown pattern as the sensor pair handlers above.
    ''' </summary>
    Private Sub txtNumberOfActiveSensors_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNumberOfActiveSensors.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtFlowFactor_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtFlowFactor.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtFlowUnits_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtFlowUnits.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh1LowCfm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh1LowCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh1LowHz_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh1LowHz.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh1HighCfm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh1HighCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh1HighHz_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh1HighHz.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh2LowCfm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh2LowCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh2LowHz_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh2LowHz.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh2HighCfm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh2HighCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtCh2HighHz_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCh2HighHz.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor1AmplitudeThreshold_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor1AmplitudeThreshold.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor1LfecOnAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor1LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor1LfecOffAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor1LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor2AmplitudeThreshold_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor2AmplitudeThreshold.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor2LfecOnAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor2LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor2LfecOffAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor2LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor3AmplitudeThreshold_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor3AmplitudeThreshold.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor3LfecOnAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor3LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor3LfecOffAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor3LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor4AmplitudeThreshold_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor4AmplitudeThreshold.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor4LfecOnAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor4LfecOnAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensor4LfecOffAt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensor4LfecOffAt.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair1FullScaleCfm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1FullScaleCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    Private Sub txtSensorPair2FullScaleCfm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair2FullScaleCfm.KeyDown
        ShowUpdate(sender)
    End Sub

    ''' <summary>
    ''' Places the window, sets which fields the user can see, loads device values and starts
    ''' polling.
    ''' </summary>
    Private Sub frmAirflow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Set window location
        Me.Location = GetRelativePosition()

        ' Below user level 16384 the two cutoff-percentage boxes and their labels are hidden.
        ' RefreshScreenData still fills them, so UpdateControllerAirflow resends their current
        ' values unchanged.
        If UserLevel < 16384 Then
            Label15.Visible = False
            txtSensorPair1LfecPercent.Visible = False
            Label31.Visible = False

            Label25.Visible = False
            txtSensorPair2LfecPercent.Visible = False
            Label32.Visible = False
        Else
            Label15.Visible = True
            txtSensorPair1LfecPercent.Visible = True
            Label31.Visible = True

            Label25.Visible = True
            txtSensorPair2LfecPercent.Visible = True
            Label32.Visible = True
        End If

        ' Populate screen variables
        AutopollEnable = True
        ' Polling is turned on before the refresh. RefreshScreenData turns it back off if no
        ' device is available.
        RefreshScreenData()

        ' Done loading, hide update buttons
        cmdUpdateScreen.Visible = False
        cmdUpdateControllerView.Visible = False

        ' Enable polling
        frmAVC_Main.tmrPollForActiveData.Enabled = True
        ' Both timers belong to frmAVC_Main, not to this form's own tmrUpdateData.
        frmAVC_Main.tmrUpdateData.Enabled = True

    End Sub

    ''' <summary>
    ''' Shows the threshold form, restores it if minimized, and brings it to the front.
    ''' </summary>
    Private Sub csmConfigLFECLowThresholdValues_Click(sender As Object, e As EventArgs) Handles csmConfigLFECLowThresholdValues.Click

        ' Launch new form
        frmLFECLowThresholdConfig.Show()
        frmLFECLowThresholdConfig.WindowState = FormWindowState.Normal
        frmLFECLowThresholdConfig.Select()

    End Sub

End Class
