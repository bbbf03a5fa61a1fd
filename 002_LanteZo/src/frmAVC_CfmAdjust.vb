''' <summary>
''' Shows and edits the airflow calibration adjustment, in percent, and the full-scale flow for one
''' or two sensor pairs, and writes changes back to the controller. RefreshScreenData fills the
''' boxes from the shared values adjCfm0, adjCfm1, maxCfm1_2 and maxCfm3_4, then derives a combined
''' adjustment and full scale according to ActiveChannels. Typing in a field marks it yellow and
''' shows the update buttons. Update Controller checks the combined values, splits them back into
''' each pair and sends them through UpdateControllerAirflow with polling paused. SkipRefresh blocks
''' RefreshScreenData while the caution dialog is open, so the form being activated again when the
''' dialog closes does not overwrite the edited values.
''' </summary>
Public Class frmAVC_CfmAdjust
    ''' <summary>
    ''' Set to True only around the caution dialog in cmdUpdateController_Click, and cleared again
    ''' on both paths out of it.
    ''' </summary>
    Dim SkipRefresh As Boolean = False

    ''' <summary>
    ''' Throws away pending edits by reloading every field from the shared device values.
    ''' </summary>
    Private Sub cmdUpdateScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateScreen.Click
        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    Friend Sub RefreshScreenData()
        ' Runs only when a device is present and no refresh is suppressed. With no device,
        ' autopolling is switched off. With a device present but SkipRefresh set, nothing happens.
        If (DeviceAvailable And Not SkipRefresh) Then
            Label29.Text = UiUnitsText

            ' The shared adjustment is stored as a fraction and shown as a percent, so 0.05 is
            ' displayed as 5.
            txtSensorPair1CfmAdjust.Text = adjCfm0 * 100
            txtSensorPair1FullScaleCfm.Text = maxCfm1_2

            txtSensorPair2CfmAdjust.Text = adjCfm1 * 100
            txtSensorPair2FullScaleCfm.Text = maxCfm3_4

            ' With fewer than three active channels only pair 1 counts. Otherwise the combined
            ' adjustment is the average of the pairs and the full scale is their sum: 4 and 6 give
            ' 5, and 1000 and 1500 CFM give 2500 CFM before unit conversion.
            If (ActiveChannels < 3) Then
                txtCfmAdjust.Text = Val(txtSensorPair1CfmAdjust.Text)
                lblFullScaleCfm.Text = ConvertCfmToUiUnits(Val(txtSensorPair1FullScaleCfm.Text))
            Else
                txtCfmAdjust.Text = (Val(txtSensorPair1CfmAdjust.Text) + Val(txtSensorPair2CfmAdjust.Text)) / 2
                lblFullScaleCfm.Text = ConvertCfmToUiUnits(Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text))
            End If

            txtCfmAdjust.BackColor = Color.White
            txtSensorPair1CfmAdjust.BackColor = Color.White
            txtSensorPair1FullScaleCfm.BackColor = Color.White
            txtSensorPair2CfmAdjust.BackColor = Color.White
            txtSensorPair2FullScaleCfm.BackColor = Color.White

            cmdUpdateScreen.Visible = False
            cmdUpdateController.Visible = False

        ElseIf Not DeviceAvailable Then
            AutopollEnable = False
        End If
    End Sub

    Private Sub cmdUpdateController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateController.Click

        ' Adjustments beyond plus or minus 20 percent need confirmation. On cancel the combined
        ' fields are rebuilt from the per-pair boxes, which drops the combined edit, and nothing
        ' is written.
        If Math.Abs(Val(txtCfmAdjust.Text)) > 20 Then
            Dim title As String = "CAUTION"
            Dim Msg As String = "The Equal % Calibration Adjustment should only be performed if the field measurement is " & _
            "taken in accordance with ANSI/ASHRAE STD 111 with the minimum requirements satisfied," & _
            "otherwise the calibration adjustment will reduce the accuracy of the Airflow Measurement."
            Dim Buttons() As String = PublicMessageOptions.OKCANCEL
            SkipRefresh = True
            If (openMessageForm(Msg, Buttons, title) <> vbOK) Then

                If (ActiveChannels < 3) Then
                    txtCfmAdjust.Text = Val(txtSensorPair1CfmAdjust.Text)
                    lblFullScaleCfm.Text = ConvertCfmToUiUnits(Val(txtSensorPair1FullScaleCfm.Text))
                Else
                    txtCfmAdjust.Text = (Val(txtSensorPair1CfmAdjust.Text) + Val(txtSensorPair2CfmAdjust.Text)) / 2
                    lblFullScaleCfm.Text = ConvertCfmToUiUnits(Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text))
                End If
                SkipRefresh = False
                Exit Sub
            End If
            SkipRefresh = False
        End If

        Dim CalibratedAndFullscaleChannel2 As Double
        Dim CalibratedAndFullscaleChannel1 As Double
        If (ActiveChannels < 3) Then
            txtSensorPair1CfmAdjust.Text = txtCfmAdjust.Text
            txtSensorPair1FullScaleCfm.Text = ConvertUiUnitsToCfm(lblFullScaleCfm.Text)
        Else
            ' Each ratio is the total full scale divided by that pair's full scale, so the new
            ' combined value is split in the old proportions. With pairs of 1000 and 1500 the
            ' ratios are 2.5 and about 1.667, so a new total of 3000 gives 1200 and about 1800,
            ' truncated by Int. Both pairs receive the same adjustment.
            CalibratedAndFullscaleChannel1 = (Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text)) / Val(txtSensorPair1FullScaleCfm.Text)
            CalibratedAndFullscaleChannel2 = (Val(txtSensorPair1FullScaleCfm.Text) + Val(txtSensorPair2FullScaleCfm.Text)) / Val(txtSensorPair2FullScaleCfm.Text)
            txtSensorPair1CfmAdjust.Text = Val(txtCfmAdjust.Text)
            txtSensorPair2CfmAdjust.Text = Val(txtCfmAdjust.Text)
            txtSensorPair1FullScaleCfm.Text = Int(ConvertUiUnitsToCfm(Val(lblFullScaleCfm.Text)) / CalibratedAndFullscaleChannel1)
            txtSensorPair2FullScaleCfm.Text = Int(ConvertUiUnitsToCfm(Val(lblFullScaleCfm.Text)) / CalibratedAndFullscaleChannel2)
        End If

        ' Only pair 1's full scale is checked against the high calibration point, and the method
        ' returns before anything is sent to the controller.
        If (Val(txtSensorPair1FullScaleCfm.Text) <= Val(CfmCal0Ch1_2HighCfm)) Then
            openMessageForm("AVC Full Scale must be greater than the High CFM Calibration Point", PublicMessageOptions.EXCLAMATION, "")
            Exit Sub
        End If

        ' The polling flags are saved and then disabled so the write is not interleaved with data
        ' requests, and they are restored afterwards. NeedToCommitToFlash marks the new values for
        ' a later flash commit.
        Dim temp_DisableControllerDataRequests As Boolean
        Dim temp_AutopollEnable As Boolean
        temp_DisableControllerDataRequests = DisableControllerDataRequests
        temp_AutopollEnable = AutopollEnable
        DisableControllerDataRequests = True
        AutopollEnable = False

        UpdateControllerAirflow()


        DisableControllerDataRequests = temp_DisableControllerDataRequests
        AutopollEnable = temp_AutopollEnable
        NeedToCommitToFlash = True

        txtCfmAdjust.BackColor = Color.White
        txtSensorPair1CfmAdjust.BackColor = Color.White
        txtSensorPair1FullScaleCfm.BackColor = Color.White
        txtSensorPair2CfmAdjust.BackColor = Color.White
        txtSensorPair2FullScaleCfm.BackColor = Color.White

        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False

        ' Reloads the fields from the shared values after the write.
        RefreshScreenData()

        If My.Settings.CloseWindowAfterUpdate Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Converts each percent back to a fraction, for example 5 becomes " 0.05" because Str adds a
    ''' leading space for positive numbers. It passes the values through v1 and v2 to Write_adjCfm,
    ''' then passes the full-scale text to Write_AVC5_maxCfm, waiting ten ticks after each write.
    ''' </summary>
    Private Sub UpdateControllerAirflow()
        v1 = Str(Val(txtSensorPair1CfmAdjust.Text) / 100)
        v2 = Str(Val(txtSensorPair2CfmAdjust.Text) / 100)

        Call Write_adjCfm()
        WaitTicker(10)

        v1 = txtSensorPair1FullScaleCfm.Text
        v2 = txtSensorPair2FullScaleCfm.Text
        Call Write_AVC5_maxCfm()

        WaitTicker(10)
    End Sub

    ''' <summary>
    ''' Activating, clicking or double-clicking the form reloads the fields unless SkipRefresh is
    ''' set.
    ''' </summary>
    Private Sub frmCfmAdjust_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Call RefreshScreenData()
    End Sub

    Private Sub frmCfmAdjust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Call RefreshScreenData()
    End Sub

    Private Sub frmCfmAdjust_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
    End Sub

    Private Sub frmCfmAdjust_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        Call RefreshScreenData()
    End Sub

    ''' <summary>
    ''' Positions the window relative to its owner, loads the values and starts with both update
    ''' buttons hidden.
    ''' </summary>
    Private Sub frmCfmAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        Call RefreshScreenData()
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
    End Sub

    ''' <summary>
    ''' A key press marks the field as edited. Update Controller stays hidden while both debug boxes
    ''' on the communications form are checked, so only the screen can be reset.
    ''' </summary>
    Private Sub txtSensorPair1CfmAdjust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1CfmAdjust.KeyDown
        txtSensorPair1CfmAdjust.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (My.Forms.frmCommunications.chkDebugMode.Checked And My.Forms.frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtSensorPair1FullScaleCfm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSensorPair1FullScaleCfm.KeyDown
        txtSensorPair1FullScaleCfm.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (My.Forms.frmCommunications.chkDebugMode.Checked And My.Forms.frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtCfmAdjust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCfmAdjust.KeyDown
        txtCfmAdjust.BackColor = Color.Yellow
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (My.Forms.frmCommunications.chkDebugMode.Checked And My.Forms.frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike the other KeyDown handlers it has no Handles clause and does not colour any field.
    ''' </summary>
    Private Sub txtFullScaleCfm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If DeviceAvailable Then
            cmdUpdateScreen.Visible = True
            If Not (My.Forms.frmCommunications.chkDebugMode.Checked And My.Forms.frmCommunications.chkDebugModeV.Checked) Then
                cmdUpdateController.Visible = True
            End If
        End If
    End Sub

    Private Sub txtCfmAdjust_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCfmAdjust.TextChanged

    End Sub
End Class
