''' <summary>
''' Calibration screen: drives the actuator to 100 % or 0 % through the override, lets the
''' technician step the secondary scaling x points, and writes the saved override and a reset
''' scaling back when closing.
''' </summary>
Public Class frmAVC_ActuatorPositionFeedbackAdjust

    '---------------------------------------------
    'New Panels added to Change Minimum or Maximum Section
    '
    ' _btnLowerMinimumVoltageSetting    | Increase Min
    ' _txtMinVoltageSetting             | TextBox to show setting
    ' _btnRaiseMinimumVoltageSetting    | Decrease Min
    '
    ' _btnLowerMaximumVoltageSetting    | Increase Max
    ' _txtMaxVoltageSetting             | TextBox to show setting
    ' _btnRaiseMaximumVoltageSetting    | Decrease Max
    '
    'Code current range and these will all be move the Scaling setting in simular steps
    Dim ActuatorOverridePrior = AVC5_actOvr_Enabled
    ''' <summary>
    ''' Read once, when the form object is built. Load refreshes only the enabled flag, so this
    ''' position is what FormClosing writes back.
    ''' </summary>
    Dim ActuatorOverridePositionPrior = AVC5_actOvr_Position
    Dim ActiveCalibrationPosition     'Set if full open or closed is being tested    OPEN or CLOSED
    Dim OpenPositionError
    Dim ClosedPositionError
    Dim CalculatedOpenValue
    Dim CalculatedClosedValue






    '-----------------------------------------------------------------------------------------------------------------------------------------------
    'User push the Calibrate Open Position
    Private Sub btnCalibrateOpenPosition_Click(sender As Object, e As EventArgs) Handles btnCalibrateOpenPosition.Click
        Dim OKtoSet
        OKtoSet = openMessageForm("This will command the valve to a FULL OPEN POSITION" + vbNewLine + vbNewLine + "OK to proceed?", PublicMessageOptions.YESNO, Nothing)
        If Not (OKtoSet = 3) Then
            Exit Sub
        End If
        ' Set before the DeviceAvailable check, so it changes even when nothing is sent.
        ActiveCalibrationPosition = "OPEN"
        If DeviceAvailable Then
            'Show Open Valve Adjustment
            pnlAdjustActuatorOpenPosition.BringToFront()
            pnlAdjustActuatorOpenPosition.Visible = True
            pnlAdjustActuatorClosedPosition.Visible = False

            lblAdjustPosition.Text = "Calibrate 100 %"


            'OPEN THE ACTUATOR
            'Turn off the polling on input but turn on the card polling to get the voltage
            'Note the card does not report the primary setting on the base card
            DisableControllerDataRequests = True
            AutopollEnable = False                   'Turn off poll so we have extra time to execute
            ' v1/v2 are shared globals read by Write_AVC5_actOvr: the override flag and the target
            ' position in percent, the same pair FormClosing restores.
            v1 = "1" : v2 = "100"
            Write_AVC5_actOvr()
            WaitTicker(10)                          'Long wait time is needed

            'Allow controller data requests again
            DisableControllerDataRequests = False
            AutopollEnable = True                   'Now allow poll to start
            btnLowerMaximumVoltageSetting.Enabled = True          'Increase Max
            btnRaiseMaximumVoltageSetting.Enabled = True          'Decrease Max

            btnLowerMinimumVoltageSetting.Enabled = False          'Increase Min
            btnRaiseMinimumVoltageSetting.Enabled = False          'Decrease Min


        Else
            ' With no device, polling stays off, so the timer keeps showing the last scaled value.
            AutopollEnable = False                   'Turn off poll so we have extra time to execute
        End If
    End Sub
    Private Sub btnCalibrateClosedPosition_Click(sender As Object, e As EventArgs) Handles btnCalibrateClosedPosition.Click
        Dim OKtoSet
        OKtoSet = openMessageForm("This will command the valve to a FULL CLOSED POSITION" + vbNewLine + vbNewLine + "OK to proceed?", PublicMessageOptions.YESNO, "")
        If Not (OKtoSet = 3) Then
            Exit Sub
        End If
        ActiveCalibrationPosition = "CLOSED"
        If DeviceAvailable Then
            'Show Close Valve Adjustment
            pnlAdjustActuatorOpenPosition.Visible = False
            pnlAdjustActuatorClosedPosition.BringToFront()
            pnlAdjustActuatorClosedPosition.Visible = True

            lblAdjustPosition.Text = "Calibrate 0 %"


            'CLOSE THE ACTUATOR
            'Turn off the polling on input but turn on the card polling to get the voltage
            'Note the card does not report the primary setting on the base card
            DisableControllerDataRequests = True
            AutopollEnable = False                   'Turn off poll so we have extra time to execute
            v1 = "1" : v2 = "0"
            Write_AVC5_actOvr()
            WaitTicker(10)                          'Long wait time is needed

            'Allow controller data requests again
            DisableControllerDataRequests = False
            AutopollEnable = True                   'Now allow poll to start
            btnLowerMaximumVoltageSetting.Enabled = False          'Increase Max
            btnRaiseMaximumVoltageSetting.Enabled = False          'Decrease Max

            btnLowerMinimumVoltageSetting.Enabled = True          'Increase Min
            btnRaiseMinimumVoltageSetting.Enabled = True          'Decrease Min


        Else
            AutopollEnable = False                   'Turn off poll so we have extra time to execute
        End If
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------------------




    '---------------------------------------------------------------------------------------
    'Form events

    Private Sub frmActuatorPositionFeedbackAdjust_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'This also comes when field is changed in help form
        RefreshScreenData()
        tmrUpdateData.Enabled = True
    End Sub

    Private Sub frmActuatorPositionFeedbackAdjust_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' The timer only runs while this form is active, so nothing is polled behind another
        ' window.
        tmrUpdateData.Enabled = False
    End Sub

    Private Sub frmActuatorPositionFeedbackAdjust_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub frmActuatorPositionFeedbackAdjust_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Without a device, neither the prior override nor the scaling range is written back.
        If DeviceAvailable Then
            'Return the device to it's initial value
            DisableControllerDataRequests = True
            AutopollEnable = False

            'Set the base card functions back to prior setting
            v1 = ActuatorOverridePrior
            v2 = ActuatorOverridePositionPrior
            Write_AVC5_actOvr()
            WaitTicker(10)

            Dim bufName As String
            bufName = "aiScale=4, "
            v1 = AVC5_aiScale4_FullScaleInput           'Analog input scaling options
            ' Secondary points come from the AVC5_aiScale4 globals, not the text boxes; whatever
            ' those globals hold at close is what gets written.
            v2 = Val(AVC5_aiScale4_Vref)
            v3 = Val(AVC5_aiScale4_PrimaryCal1x)
            v4 = Val(AVC5_aiScale4_PrimaryCal1y)
            v5 = Val(AVC5_aiScale4_PrimaryCal2x)
            v6 = Val(AVC5_aiScale4_PrimaryCal2y)
            v7 = Val(AVC5_aiScale4_Type)                'ADC type
            v8 = Val(AVC5_aiScale4_TypeP1)
            v9 = Val(AVC5_aiScale4_TypeP2)
            v10 = Val(AVC5_aiScale4_TypeP3)
            v11 = Val(AVC5_aiScale4_TypeP4)
            v12 = Val(AVC5_aiScale4_SecondaryCal1x)
            v13 = Val(AVC5_aiScale4_SecondaryCal1y)
            v14 = Val(AVC5_aiScale4_SecondaryCal2x)
            v15 = Val(AVC5_aiScale4_SecondaryCal2y)
            ' Closing always writes 0 and 100, not the AVC5_aiScale4_MinInput/MaxInput values used
            ' during adjustment.
            v16 = Val("0")                   'Min and Max Range (return to default)
            v17 = Val("100")             ' --------
            Write_AVC5_aiScale_4()
            WaitTicker(10)

            DisableControllerDataRequests = False
            AutopollEnable = True
        Else
            AutopollEnable = False
        End If

    End Sub
    Private Sub frmActuatorPositionFeedbackAdjust_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Location = GetRelativePosition()
        'sets the procedure to load at floating location,  active panel function is done in mdiForm
        If SuperUser Then
            ' Hidden text boxes still hold the value; the step buttons read and write it either
            ' way.
            txtMaxVoltageSetting.Enabled = True
            txtMinVoltageSetting.Enabled = True
            txtMaxVoltageSetting.Visible = True
            txtMinVoltageSetting.Visible = True
        Else
            txtMaxVoltageSetting.Enabled = False
            txtMinVoltageSetting.Enabled = False
            txtMaxVoltageSetting.Visible = False
            txtMinVoltageSetting.Visible = False
        End If

        DisableControllerDataRequests = True
        AutopollEnable = False

        ActuatorOverridePrior = AVC5_actOvr_Enabled

        v1 = AVC5_aiScale4_FullScaleInput           'Analog input scaling options
        v2 = Val(AVC5_aiScale4_Vref)
        v3 = Val(AVC5_aiScale4_PrimaryCal1x)
        v4 = Val(AVC5_aiScale4_PrimaryCal1y)
        v5 = Val(AVC5_aiScale4_PrimaryCal2x)
        v6 = Val(AVC5_aiScale4_PrimaryCal2y)
        v7 = Val(AVC5_aiScale4_Type)                'ADC type
        v8 = Val(AVC5_aiScale4_TypeP1)
        v9 = Val(AVC5_aiScale4_TypeP2)
        v10 = Val(AVC5_aiScale4_TypeP3)
        v11 = Val(AVC5_aiScale4_TypeP4)
        v12 = Val(AVC5_aiScale4_SecondaryCal1x)
        v13 = Val(AVC5_aiScale4_SecondaryCal1y)
        v14 = Val(AVC5_aiScale4_SecondaryCal2x)
        v15 = Val(AVC5_aiScale4_SecondaryCal2y)
        ' Widens the range to -100..200 for the session; FormClosing puts back 0..100.
        v16 = Val("-100")
        v17 = Val("200")
        Write_AVC5_aiScale_4()
        WaitTicker(10)

        AutopollEnable = True
        DisableControllerDataRequests = False
    End Sub
    Friend Sub RefreshScreenData()
        ' Shows the x points that the step buttons change.
        txtMinVoltageSetting.Text = AVC5_aiScale4_SecondaryCal1x
        txtMaxVoltageSetting.Text = AVC5_aiScale4_SecondaryCal2x
    End Sub
    Private Sub tmrUpdateData_Tick(sender As Object, e As EventArgs) Handles tmrUpdateData.Tick
        'This timer pulls data from the card if the conditions are correct
        If AutopollEnable Then
            AVC5_AiPoll_4()
            WaitTicker(10)
        End If
        ' Runs on every tick, even with polling off, so a stale value can stay on screen.
        lblValvePosition.Text = AVC5AiPoll4_Scaled + " %"
    End Sub
    Sub ChangeCfmVoltageSetting()

        AutopollEnable = False
        DisableControllerDataRequests = True
        'Set the data points
        v1 = AVC5_aiScale4_FullScaleInput           'Analog input scaling options
        v2 = Val(AVC5_aiScale4_Vref)
        v3 = Val(AVC5_aiScale4_PrimaryCal1x)
        v4 = Val(AVC5_aiScale4_PrimaryCal1y)
        v5 = Val(AVC5_aiScale4_PrimaryCal2x)
        v6 = Val(AVC5_aiScale4_PrimaryCal2y)
        v7 = Val(AVC5_aiScale4_Type)                'ADC type
        v8 = Val(AVC5_aiScale4_TypeP1)
        v9 = Val(AVC5_aiScale4_TypeP2)
        v10 = Val(AVC5_aiScale4_TypeP3)
        v11 = Val(AVC5_aiScale4_TypeP4)
        ' Only the two secondary x points come from the text boxes; the other points are sent back
        ' unchanged. Val gives 0 for empty or non-numeric text.
        v12 = Val(txtMinVoltageSetting.Text)
        v13 = Val(AVC5_aiScale4_SecondaryCal1y)
        v14 = Val(txtMaxVoltageSetting.Text)
        v15 = Val(AVC5_aiScale4_SecondaryCal2y)
        ' The range here comes from the MinInput/MaxInput globals, not from the -100/200 written
        ' at Load.
        v16 = Val(AVC5_aiScale4_MinInput)           'Min and Max Range
        v17 = Val(AVC5_aiScale4_MaxInput)           'This is allowed voltage range for ADC
        Write_AVC5_aiScale_4()
        WaitTicker(10)

        'Get the updated values to the screen...
        AVC5_AiPoll_4()
        WaitTicker(10)
        'Screen Refresh is not called by the timer, you need to force it here to update
        RefreshScreenData()

        'Allow controller data requests again
        DisableControllerDataRequests = False
        AutopollEnable = True                   'Now allow poll to start
    End Sub


    '----------------------------------------------------------------------------------------
    'Change Minimum or Maximum Setting buttons

    Private Sub btnRaiseMinimumVoltageSetting_Click(sender As Object, e As EventArgs) Handles btnRaiseMinimumVoltageSetting.Click
        ' Steps by 0.01 per click, e.g. "1.25" becomes 1.26. An empty box becomes 0.01.
        txtMinVoltageSetting.Text = Val(txtMinVoltageSetting.Text) + 0.01
        ChangeCfmVoltageSetting()               'Adjust the Scale
    End Sub

    ''' <summary>
    ''' The "Lower" buttons subtract 0.01 but are labelled "Increase %"; the "Raise" buttons add
    ''' 0.01 and are labelled "Decrease %".
    ''' </summary>
    Private Sub btnLowerMinimumVoltageSetting_Click(sender As Object, e As EventArgs) Handles btnLowerMinimumVoltageSetting.Click
        txtMinVoltageSetting.Text = Val(txtMinVoltageSetting.Text) - 0.01
        ChangeCfmVoltageSetting()               'Adjust the Scale
    End Sub

    Private Sub btnRaiseMaximumVoltageSetting_Click(sender As Object, e As EventArgs) Handles btnRaiseMaximumVoltageSetting.Click
        txtMaxVoltageSetting.Text = Val(txtMaxVoltageSetting.Text) + 0.01
        ChangeCfmVoltageSetting()               'Adjust the Scale
    End Sub

    Private Sub btnLowerMaximumVoltageSetting_Click(sender As Object, e As EventArgs) Handles btnLowerMaximumVoltageSetting.Click
        txtMaxVoltageSetting.Text = Val(txtMaxVoltageSetting.Text) - 0.01
        ChangeCfmVoltageSetting()               'Adjust the Scale
    End Sub

    Private Sub btnEndActuatorAdjustment_Click(sender As Object, e As EventArgs) Handles btnEndActuatorAdjustment.Click
        Me.Close()
    End Sub
End Class
