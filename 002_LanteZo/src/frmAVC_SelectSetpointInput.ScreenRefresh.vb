' Copies the controller configuration held in the shared AVC5_* and related variables into the
' controls of the setpoint-input form. Airflow values are converted to the current UI units, and
' sash dimensions are converted from feet to inches. RefreshScreenData first fills the fields for
' every mode, then reads the stored input mode to choose the visible input panel and refills that
' mode's fields, so those values are the ones left on screen. The device type and firmware level
' decide how the four constant-volume setpoints map onto the digital-input boxes and which BACnet
' controls appear. It ends by running the alarm and sensitivity helpers, resetting highlight
' colours and hiding the update buttons.
Option Strict Off
Option Explicit On

Imports System.Management
Imports System.IO.Ports

Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every display field from the current global configuration. It reads the globals and
    ''' never writes them back, so it can be called again after any download or edit to discard
    ''' unsaved screen changes. The order matters: the mode-independent fill comes first, the
    ''' mode-specific fill overwrites parts of it, and colour and visibility resets come last.
    ''' </summary>
    Friend Sub RefreshScreenData()

        Dim i As Short
            ' Value is a String that is reused for the sash mode, the input mode, the purge mode
            ' and the analog input type. Because Option Strict is Off, a Case with a numeric
            ' literal compares it as a number, so "1" matches Case 1, while a non-numeric text
            ' raises a conversion exception.
            Dim Value As String

            '# Set input control mode
            ConfigInputModeSelectbox()

            ' The unit text is built into the caption, so with a UiUnitsText of "CFM" the label
            ' reads "Sensitivity (CFM/UNIT)".
            Label9.Text = "Sensitivity (" & UiUnitsText & "/UNIT)"
            Label31.Text = UiUnitsText
            Label32.Text = UiUnitsText
            Label34.Text = UiUnitsText
            Label35.Text = UiUnitsText
            Label36.Text = UiUnitsText
            Label37.Text = UiUnitsText

            ' This is enabled here but hidden further down, so it stays invisible after a refresh
            ' whatever this flag says.
            txtBACnetDefaultSetpoint.Enabled = True


        '# Update Min and Max Airflow Volume for this controller
        txtUVLMin.Text = ConvertCfmToUiUnits(AVC5_aiScale1_MinInput)
        txtUVLMax.Text = ConvertCfmToUiUnits(AVC5_aiScale1_MaxInput)

        txtbacDevId.Text = BACnetDeviceId
        ' Val returns a Double that is implicitly converted to the index, and non-numeric text
        ' gives 0. A stored "2" selects the third unit entry, while a value outside the combo's
        ' item range throws, and nothing in this method catches that.
        CmboUnits.SelectedIndex = Val(AVC5_BacNetVolUnits)
        ' The "0" format rounds to a whole number, so a stored default setpoint of "72.6" is shown
        ' as "73".
        txtBACnetDefaultSetpoint.Text = Format$(Val(AVC5_flSafeSet_bacNETDefaultStpt), "0")

        '# Update Calibration Points
        txtMuLow.Text = Format$(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
        txtMuHigh.Text = Format$(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")

        ' The engineering-unit calibration points are airflow values, so they go through the unit
        ' conversion, while the measured-unit points above are only formatted.
        txtEuLow.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal1y)
        txtEuHigh.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal2y)

        
        ' The firmware level is compared numerically against the fume-hood firmware range. An
        ' AVC4000 or AVC2000 always takes the first mapping whatever its firmware level. VB's
        ' And/Or evaluate both sides, so Val runs on the firmware text twice.
        If ((Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
            txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
            txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
            txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
            txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
            'di-11 = CAV_SET_4
            ' di-01 = CAV_SET_3
            'di-10 = CAV_SET_2
            'di-00 = CAV_SET_1
        Else
            ' Outside that firmware range and device list the order is reversed: set 1 goes to
            ' DI-11 and set 4 goes to DI-00.
            txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
            txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
            txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
            txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
        End If
        
        ' The description boxes always take names 1 to 4 in the order DI-11, DI-01, DI-10, DI-00,
        ' whichever setpoint mapping was chosen above.
        txtDi11SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName1)
        txtDi01SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName2)
        txtDi10SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName3)
        txtDi00SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName4)

        ' The division gives a Double, and each Case matches only an exact multiple of 9600. For
        ' example 38400 gives 4 and selects index 2, and a speed of 0 selects index 5. Any other
        ' speed, such as 57600 (giving 6), matches no Case and leaves the baud selection as it
        ' was.
        Select Case BACnetSpeed / 9600
                Case 0
                    cmboBacBaud.SelectedIndex = 5
                Case 1
                    cmboBacBaud.SelectedIndex = 0
                Case 2
                    cmboBacBaud.SelectedIndex = 1
                Case 4
                    cmboBacBaud.SelectedIndex = 2
                Case 8
                    cmboBacBaud.SelectedIndex = 3
                Case 12
                    cmboBacBaud.SelectedIndex = 4
            End Select

            ' Both input-type options are shown by default, so the AVC2000 branch below is the
            ' only one that hides them.
            rbAnalogInput.Visible = True

            rbCommunicationsBacnet.Visible = True

        If DeviceType = "AVC2000" Then
            rbAnalogInput.Visible = False

            rbCommunicationsBacnet.Visible = False

            ' An AVC2000 has no analog or BACnet choice here, so dry-contact input is forced as
            ' the checked option.
            rbDryContactInput.Checked = True
        Else
            ' The BACnet device-id labels are hidden, and the id box disabled, only when the board
            ' status reads 0 and the device is not an AVC4000.
            If Val(BACnetBoardStatus) = 0 And DeviceType <> "AVC4000" Then
                Label80.Visible = False
                txtbacDevId.Enabled = False
                lblbacDevId.Visible = False
            Else
                Label80.Visible = True
                txtbacDevId.Enabled = True
                lblbacDevId.Visible = True
            End If
        End If


        '# Now disable anything connection to editing the screen.....

        txtbacDevId.Visible = False
        txtBACnetDefaultSetpoint.Visible = False
        CmboUnits.Visible = False
        cmboBacBaud.Visible = False
        txtReinitDevice.Visible = False

        '#Initialize the Alarm configuration variables
        Try

            '#Assign the value to the screen
            Dim holdValue As Double
            ' Stored sash sizes are in feet and are shown in inches with one decimal, so 2.5 ft
            ' becomes "30.0". Non-numeric stored text makes CDbl throw, which skips every
            ' remaining assignment in this Try block, including all vav alarm fields.
            holdValue = CDbl(AVC5_sashDefMaxVertWidthFt) * 12
            txtMaxVertSashWidth.Text = Format$(holdValue, "0.0")

            holdValue = CDbl(AVC5_sashDefMaxVertHeightFt) * 12    'convert from feet to inches
            txtMaxVertSashHeight.Text = Format$(holdValue, "0.0")

            holdValue = CDbl(AVC5_sashDefMaxHorzWidthFt) * 12     'convert from feet to inches
            txtMaxHorzSashWidth.Text = Format$(holdValue, "0.0")

            holdValue = CDbl(AVC5_sashDefMaxHorzHeightFt) * 12    'convert from feet to inches
            txtMaxHorzSashHeight.Text = Format$(holdValue, "0.0")

            holdValue = CDbl(AVC5_sashDefBypassSlotHeightFt) * 12 'convert from feet to inches
            txtBypassSlotHeight.Text = Format$(holdValue, "0.0")

            holdValue = CDbl(AVC5_sashDefAirFoilSlotHeightFt) * 12  'convert from feet to inches
            txtAirfoilSlotHeight.Text = Format$(holdValue, "0.0")

            Value = AVC5_sashDefSashMode
            ' Mode 0 means no sash inputs, and it disables the whole dimensions group. Modes 1, 2
            ' and 3 enable the vertical group, the horizontal group or both. Any other value
            ' leaves the radio buttons and groups in their previous state.
            Select Case Value
                Case 0
                    rbNoSashInputs.Checked = True
                    gbSashDimensions.Enabled = False
                Case 1
                    gbSashDimensions.Enabled = True
                    rbVertSash.Checked = True
                    gbVertDim.Enabled = True
                    gbHorzDim.Enabled = False
                    ' The face-velocity open-area adjustment is shown only for modes with a sash.
                    ' For mode 0 the label keeps whatever text it had.
                    lblFaceVelocityAdjust.Text = AVC5_sashDefFvOpenAreaAdjust
                Case 2
                    gbSashDimensions.Enabled = True
                    rbHorzSash.Checked = True
                    gbVertDim.Enabled = False
                    gbHorzDim.Enabled = True
                    lblFaceVelocityAdjust.Text = AVC5_sashDefFvOpenAreaAdjust
                Case 3
                    gbSashDimensions.Enabled = True
                    rbCombSash.Checked = True
                    gbVertDim.Enabled = True
                    gbHorzDim.Enabled = True
                    lblFaceVelocityAdjust.Text = AVC5_sashDefFvOpenAreaAdjust

            End Select


            '# vav0 (main working sash) alarm configuration variables

            txt_vav0_cfg_setpoint.Text = AVC5_vavCfg0Setpoint
            txt_vav0_Cfg_cfmMinVol.Text = AVC5_vavCfg0CfmMinVol
            txt_vav0_Cfg_cfmMaxVol.Text = AVC5_vavCfg0CfmMaxVol
            txt_vav0_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg0FvAlarmLowerLimit
            txt_vav0_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg0FvAlarmUpperLimit
            txt_vav0_Cfg_fvdevAlarm_upper_limit.Text = AVC5_vavCfg0FvDevAlarmUpperLimit
            txt_vav0_Cfg_fvdevAlarm_lower_limit.Text = AVC5_vavCfg0FvDevAlarmLowerLimit
            txt_vav0_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg0CfmAlarmLowerLimit
            txt_vav0_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg0CfmAlarmUpperLimit
            txt_vav0_Cfg_cfmDevalarm_upper_limit.Text = AVC5_vavCfg0CfmDevAlarmUpperLimit
            txt_vav0_Cfg_cfmDevalarm_lower_limit.Text = AVC5_vavCfg0CfmDevAlarmLowerLimit
            txt_vav0_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg0SashPositionAlarmUpperLimit


            '# vav1 (Second working sash) alarm configuration variables
            txt_vav1_cfg_setpoint.Text = AVC5_vavCfg1Setpoint
            txt_vav1_Cfg_cfmMinVol.Text = AVC5_vavCfg1CfmMinVol
            txt_vav1_Cfg_cfmMaxVol.Text = AVC5_vavCfg1CfmMaxVol
            txt_vav1_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg1FvAlarmLowerLimit
            txt_vav1_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg1FvAlarmUpperLimit
            txt_vav1_Cfg_fvdevAlarm_upper_limit.Text = AVC5_vavCfg1FvDevAlarmUpperLimit
            txt_vav1_Cfg_fvdevAlarm_lower_limit.Text = AVC5_vavCfg1FvDevAlarmLowerLimit
            txt_vav1_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg1CfmAlarmLowerLimit
            txt_vav1_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg1CfmAlarmUpperLimit
            txt_vav1_Cfg_cfmDevalarm_upper_limit.Text = AVC5_vavCfg1CfmDevAlarmUpperLimit
            txt_vav1_Cfg_cfmDevalarm_lower_limit.Text = AVC5_vavCfg1CfmDevAlarmLowerLimit
            txt_vav1_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg1SashPositionAlarmUpperLimit


            '# vav2 (vertical sash) alarm configuration variables

            txt_vav2_cfg_setpoint.Text = AVC5_vavCfg2Setpoint
            txt_vav2_Cfg_cfmMinVol.Text = AVC5_vavCfg2CfmMinVol
            txt_vav2_Cfg_cfmMaxVol.Text = AVC5_vavCfg2CfmMaxVol
            txt_vav2_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg2FvAlarmLowerLimit
            txt_vav2_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg2FvAlarmUpperLimit
            txt_vav2_Cfg_fvdevAlarm_upper_limit.Text = AVC5_vavCfg2FvDevAlarmUpperLimit
            txt_vav2_Cfg_fvdevAlarm_lower_limit.Text = AVC5_vavCfg2FvDevAlarmLowerLimit
            txt_vav2_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg2CfmAlarmLowerLimit
            txt_vav2_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg2CfmAlarmUpperLimit
            txt_vav2_Cfg_cfmDevalarm_upper_limit.Text = AVC5_vavCfg2CfmDevAlarmUpperLimit
            txt_vav2_Cfg_cfmDevalarm_lower_limit.Text = AVC5_vavCfg2CfmDevAlarmLowerLimit
            txt_vav2_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg2SashPositionAlarmUpperLimit


            '# vav3 (horizontal sash) configuration variables

            txt_vav3_cfg_setpoint.Text = AVC5_vavCfg3Setpoint
            txt_vav3_Cfg_cfmMinVol.Text = AVC5_vavCfg3CfmMinVol
            txt_vav3_Cfg_cfmMaxVol.Text = AVC5_vavCfg3CfmMaxVol
            txt_vav3_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg3FvAlarmLowerLimit
            txt_vav3_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg3FvAlarmUpperLimit
            txt_vav3_Cfg_fvdevAlarm_upper_limit.Text = AVC5_vavCfg3FvDevAlarmUpperLimit
            txt_vav3_Cfg_fvdevAlarm_lower_limit.Text = AVC5_vavCfg3FvDevAlarmLowerLimit
            txt_vav3_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg3CfmAlarmLowerLimit
            txt_vav3_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg3CfmAlarmUpperLimit
            txt_vav3_Cfg_cfmDevalarm_upper_limit.Text = AVC5_vavCfg3CfmDevAlarmUpperLimit
            txt_vav3_Cfg_cfmDevalarm_lower_limit.Text = AVC5_vavCfg3CfmDevAlarmLowerLimit
            txt_vav3_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg3SashPositionAlarmUpperLimit

        Catch ex As Exception
            If DebugModeFlag = True Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        '# Add options to screen based on the FH mode

        Value = AVC5_avSet1_Mode
        Select Case Value
            Case 0
                ' The selector panel is disabled in modes 0 to 2, so only fume-hood mode lets the
                ' user change the input type here.
                pnlButtonSelect.Enabled = False
                rbAnalogInput.Checked = True
                pnlAnalogInput.Visible = True
                pnlBACnetInput.Visible = False
                pnlDigitalInputs.Visible = False
                pnlFumehoodCmds.Visible = False
                pnlFumeHoodMode.Visible = False

                '# Update Calibration Points
                txtMuLow.Text = Format$(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
                txtMuHigh.Text = Format$(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")

                txtEuLow.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal1y)
                txtEuHigh.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal2y)

                     
                ' This uses the same firmware and device test as above, and it must stay in step
                ' with it, or the DI boxes would show a different mapping depending on the mode.
                If ((Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                    txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
                    txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
                    txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
                    txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
                    'di-11 = CAV_SET_4
                    ' di-01 = CAV_SET_3
                    'di-10 = CAV_SET_2
                    'di-00 = CAV_SET_1
                Else
                    txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
                    txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
                    txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
                    txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
                End If
                
                txtBACnetDefaultSetpoint.Text = Format$(Val(AVC5_flSafeSet_bacNETDefaultStpt), "0")

                '# Now load descriptor strings into the text boxes on the screen

                txtDi11SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName1)
                txtDi01SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName2)
                txtDi10SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName3)
                txtDi00SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName4)

                ' Here the baud is chosen by matching the item equal to BACnetSpeed, not by the
                ' division table used at the top and in mode 2.
                cmboBacBaud.SelectedItem = BACnetSpeed
            Case 1
                pnlButtonSelect.Enabled = False
                rbDryContactInput.Checked = True
                pnlAnalogInput.Visible = False
                pnlBACnetInput.Visible = False
                pnlDigitalInputs.Visible = True
                pnlFumehoodCmds.Visible = False
                pnlFumeHoodMode.Visible = False

                '# Update Calibration Points
                txtMuLow.Text = Format$(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
                txtMuHigh.Text = Format$(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")

                txtEuLow.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal1y)
                txtEuHigh.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal2y)

                        
                If ((Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                    txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
                    txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
                    txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
                    txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
                    'di-11 = CAV_SET_4
                    ' di-01 = CAV_SET_3
                    'di-10 = CAV_SET_2
                    'di-00 = CAV_SET_1
                Else
                    txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
                    txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
                    txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
                    txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
                End If
                        
                ' In dry-contact mode the name-3 description is not rewritten, so the DI-10
                ' description keeps the value set near the top of the method.
                txtDi11SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName1)
                txtDi01SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName2)
                txtDi00SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName4)

                txtBACnetDefaultSetpoint.Text = Format$(Val(AVC5_flSafeSet_bacNETDefaultStpt), "0")

                cmboBacBaud.SelectedItem = BACnetSpeed

            Case 2
                ' In BACnet mode the units combo is taken from flUnitsBacnet, which overrides the
                ' index set earlier from AVC5_BacNetVolUnits.
                CmboUnits.SelectedIndex = Val(flUnitsBacnet)
                pnlButtonSelect.Enabled = False
                txtReinitDevice.Text = CpuPassword
                txtbacDevId.Text = BACnetDeviceId
                rbCommunicationsBacnet.Checked = True
                pnlAnalogInput.Visible = False
                pnlBACnetInput.Visible = True
                pnlDigitalInputs.Visible = False
                pnlFumehoodCmds.Visible = False
                pnlFumeHoodMode.Visible = False

                '# Update Calibration Points
                txtMuLow.Text = Format$(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
                txtMuHigh.Text = Format$(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")

                txtEuLow.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal1y)
                txtEuHigh.Text = ConvertCfmToUiUnits(AVC5_aiScale1_SecondaryCal2y)
                        

                If ((Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                    txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
                    txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
                    txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
                    txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
                    'di-11 = CAV_SET_4
                    ' di-01 = CAV_SET_3
                    'di-10 = CAV_SET_2
                    'di-00 = CAV_SET_1
                Else
                    txtDi11Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet1)
                    txtDi01Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet2)
                    txtDi10Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet3)
                    txtDi00Setpoint.Text = ConvertCfmToUiUnits(AVC5_cavSet4)
                End If
               
                txtBACnetDefaultSetpoint.Text = Format$(Val(AVC5_flSafeSet_bacNETDefaultStpt), "0")

                txtDi11SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName1)
                txtDi01SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName2)
                txtDi10SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName3)
                txtDi00SetpointDesc.Text = DeCode_String_Text(AVC5_cavSetName4)


                ' This uses the same exact-multiple baud table as at the top: for example 9600
                ' gives index 0 and 115200 gives index 4.
                Select Case BACnetSpeed / 9600
                    Case 0
                        cmboBacBaud.SelectedIndex = 5
                    Case 1
                        cmboBacBaud.SelectedIndex = 0
                    Case 2
                        cmboBacBaud.SelectedIndex = 1
                    Case 4
                        cmboBacBaud.SelectedIndex = 2
                    Case 8
                        cmboBacBaud.SelectedIndex = 3
                    Case 12
                        cmboBacBaud.SelectedIndex = 4
                End Select

            Case 3
                ' Fume-hood mode is the only mode that enables the input-type selector. It also
                ' clears the analog option that may have been checked before.
                pnlButtonSelect.Enabled = True
                rbFumehoodMode.Checked = True
                rbAnalogInput.Checked = False
                pnlAnalogInput.Visible = False
                pnlBACnetInput.Visible = False
                pnlDigitalInputs.Visible = False
                pnlFumehoodCmds.Visible = True
                pnlFumeHoodMode.Visible = False

                '# If this set of controller is a fumehood type controller then set up all of the variables data for the controller

                '#NOTES: 1) there is no sashModeAccuValue so everything is calculated
                '#      2) vertWidth and horzWidth are tied one each for one fume hood - which is always the main working sash

                Try

                    ' The sash block is repeated so the fume-hood summary label can be set. Its
                    ' own Try means a bad sash value skips only this mode's fields, not the mode
                    ' panels set above.
                    Dim holdValue As Double
                    holdValue = CDbl(AVC5_sashDefMaxVertWidthFt) * 12
                    txtMaxVertSashWidth.Text = Format$(holdValue, "0.0")

                    holdValue = CDbl(AVC5_sashDefMaxVertHeightFt) * 12    'convert from feet to inches
                    txtMaxVertSashHeight.Text = Format$(holdValue, "0.0")

                    holdValue = CDbl(AVC5_sashDefMaxHorzWidthFt) * 12     'convert from feet to inches
                    txtMaxHorzSashWidth.Text = Format$(holdValue, "0.0")

                    holdValue = CDbl(AVC5_sashDefMaxHorzHeightFt) * 12    'convert from feet to inches
                    txtMaxHorzSashHeight.Text = Format$(holdValue, "0.0")

                    holdValue = CDbl(AVC5_sashDefBypassSlotHeightFt) * 12 'convert from feet to inches
                    txtBypassSlotHeight.Text = Format$(holdValue, "0.0")

                    holdValue = CDbl(AVC5_sashDefAirFoilSlotHeightFt) * 12  'convert from feet to inches
                    txtAirfoilSlotHeight.Text = Format$(holdValue, "0.0")

                    Value = AVC5_sashDefSashMode
                    Select Case Value
                        Case 0
                            rbNoSashInputs.Checked = True
                            gbSashDimensions.Enabled = False
                            ' Each sash mode also writes a plain-text summary to the fume-hood
                            ' type label, which the earlier sash block does not touch.
                            lblConfigureFumeHoodType.Text = "No Sash - CAV (DI-1 / DI2)"
                        Case 1
                            gbSashDimensions.Enabled = True
                            rbVertSash.Checked = True
                            gbVertDim.Enabled = True
                            gbHorzDim.Enabled = False
                            lblConfigureFumeHoodType.Text = "Vertical Sash Only"
                        Case 2
                            gbSashDimensions.Enabled = True
                            rbHorzSash.Checked = True
                            gbVertDim.Enabled = False
                            gbHorzDim.Enabled = True
                            lblConfigureFumeHoodType.Text = "Horizontal Sash Only"
                        Case 3
                            gbSashDimensions.Enabled = True
                            rbCombSash.Checked = True
                            gbVertDim.Enabled = True
                            gbHorzDim.Enabled = True
                            lblConfigureFumeHoodType.Text = "Vertical And Horizontal Sash"
                    End Select


                    '# vav0 (main working sash) alarm configuration variables

                    txt_vav0_cfg_setpoint.Text = AVC5_vavCfg0Setpoint
                    txt_vav0_Cfg_cfmMinVol.Text = AVC5_vavCfg0CfmMinVol
                    txt_vav0_Cfg_cfmMaxVol.Text = AVC5_vavCfg0CfmMaxVol
                    txt_vav0_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg0FvAlarmLowerLimit
                    txt_vav0_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg0FvAlarmUpperLimit
                    txt_vav0_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg0CfmAlarmLowerLimit
                    txt_vav0_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg0CfmAlarmUpperLimit
                    txt_vav0_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg0SashPositionAlarmUpperLimit


                    '# vav1 (Second working sash) alarm configuration variables

                    txt_vav1_cfg_setpoint.Text = AVC5_vavCfg1Setpoint
                    txt_vav1_Cfg_cfmMinVol.Text = AVC5_vavCfg1CfmMinVol
                    txt_vav1_Cfg_cfmMaxVol.Text = AVC5_vavCfg1CfmMaxVol
                    txt_vav1_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg1FvAlarmLowerLimit
                    txt_vav1_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg1FvAlarmUpperLimit
                    txt_vav1_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg1CfmAlarmLowerLimit
                    txt_vav1_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg1CfmAlarmUpperLimit
                    txt_vav1_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg1SashPositionAlarmUpperLimit


                    '# vav2 (vertical sash) alarm configuration variables

                    txt_vav2_cfg_setpoint.Text = AVC5_vavCfg2Setpoint
                    txt_vav2_Cfg_cfmMinVol.Text = AVC5_vavCfg2CfmMinVol
                    txt_vav2_Cfg_cfmMaxVol.Text = AVC5_vavCfg2CfmMaxVol
                    txt_vav2_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg2FvAlarmLowerLimit
                    txt_vav2_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg2FvAlarmUpperLimit
                    txt_vav2_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg2CfmAlarmLowerLimit
                    txt_vav2_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg2CfmAlarmUpperLimit
                    txt_vav2_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg2SashPositionAlarmUpperLimit


                    '# vav3 (horizontal sash) configuration variables

                    txt_vav3_cfg_setpoint.Text = AVC5_vavCfg3Setpoint
                    txt_vav3_Cfg_cfmMinVol.Text = AVC5_vavCfg3CfmMinVol
                    txt_vav3_Cfg_cfmMaxVol.Text = AVC5_vavCfg3CfmMaxVol
                    txt_vav3_Cfg_fvAlarm_lower_limit.Text = AVC5_vavCfg3FvAlarmLowerLimit
                    txt_vav3_Cfg_fvAlarm_upper_limit.Text = AVC5_vavCfg3FvAlarmUpperLimit
                    txt_vav3_Cfg_cfmAlarm_lower_limit.Text = AVC5_vavCfg3CfmAlarmLowerLimit
                    txt_vav3_Cfg_cfmAlarm_upper_limit.Text = AVC5_vavCfg3CfmAlarmUpperLimit
                    txt_vav3_Cfg_sashpositionalarm_upper_limit.Text = AVC5_vavCfg3SashPositionAlarmUpperLimit

                    '#Update new parameters
                    '//vav0
                    txtvav0123_Cfg_cfmAlarm_enable.Text = AVC5_vavCfg0CfmAlarmEnable
                    txtvav0123_Cfg_cfmAlarm_indelay.Text = AVC5_vavCfg0CfmAlarmInDelay
                    txtvav0123_Cfg_cfmAlarm_outdelay.Text = AVC5_vavCfg0CfmAlarmOutDelay
                    txtvav0123_Cfg_cfmDevalarm_enable.Text = AVC5_vavCfg0CfmDevAlarmEnable
                    txtvav0123_Cfg_cfmDevalarm_indelay.Text = AVC5_vavCfg0CfmDevAlarmInDelay
                    txtvav0123_Cfg_cfmDevalarm_outdelay.Text = AVC5_vavCfg0CfmDevAlarmOutDelay
                    txtvav0123_Cfg_fvAlarm_enable.Text = AVC5_vavCfg0FvAlarmEnable
                    txtvav0123_Cfg_fvAlarm_indelay.Text = AVC5_vavCfg0FvAlarmInDelay
                    txtvav0123_Cfg_fvAlarm_outdelay.Text = AVC5_vavCfg0FvAlarmOutDelay
                    txtvav0123_Cfg_fvdevAlarm_enable.Text = AVC5_vavCfg0FvDevAlarmEnable
                    txtvav0123_Cfg_fvdevAlarm_indelay.Text = AVC5_vavCfg0FvDevAlarmInDelay
                    txtvav0123_Cfg_fvdevAlarm_outdelay.Text = AVC5_vavCfg0FvDevAlarmOutDelay
                    txtvav0123_Cfg_sashpositionalarm_enable.Text = AVC5_vavCfg0SashPositinAlarmEnable
                    txtvav0123_Cfg_sashpositionalarm_indelay.Text = AVC5_vavCfg0SashPositionAlarmIndelay
                    txtvav0123_Cfg_sashpositionalarm_outdelay.Text = AVC5_vavCfg0SashPositionAlarmOutDelay

                    '//purgeCfg
                    txtpurgeCfgPurgeCfm.Text = AVC5_purgeCfgPurgeCfm
                    txtpurgeCfgPurgeAct.Text = AVC5_purgeCfgPurgeAct
                    ' These Cases are strings, so the match is exact text: "1" matches, but "1.0"
                    ' or " 1" match nothing and leave the purge radio buttons and label unchanged.
                    Value = AVC5_purgeCfgHowPurge
                    Select Case Value
                        Case "0"
                            rbPurgeDisabled.Checked = True
                            lblConfigurePurgeMode.Text = "Purge Disabled"
                        Case "1"
                            rbPurgeUsingActuatorOverride.Checked = True
                            ' The percentage is rounded to a whole number, so a stored 75.4 shows
                            ' as "Control Output Override: 75 %".
                            lblConfigurePurgeMode.Text = "Control Output Override: " & Format$(Val(AVC5_purgeCfgPurgeAct), "0") & " %"
                        Case "2"
                            rbPurgeUsingCfmOverride.Checked = True
                            lblConfigurePurgeMode.Text = "Airflow Volume Setpoint Override: " & Format$(Val(AVC5_purgeCfgPurgeCfm), "0") & " CFM"
                        Case "3"
                            rbPurgeUsingFSCFM.Checked = True
                            lblConfigurePurgeMode.Text = "Max Volume Limit Control Setpoint (DI Select)"
                    End Select

                    '//diCfg
                    If (AVC5_diCfg0Enable And AVC5_diCfg1Enable) Then
                        lblConfigureDigitalInputs.Text = "DI-1: Enabled / DI-2 Enabled "
                    ElseIf (AVC5_diCfg0Enable) Then
                        lblConfigureDigitalInputs.Text = "DI-1: Enabled / DI-2 Disabled"
                    ElseIf (AVC5_diCfg1Enable) Then
                        lblConfigureDigitalInputs.Text = "DI-1: Disabled / DI-2 Enabled"
                    Else
                        lblConfigureDigitalInputs.Text = "DI-1: Disabled / DI-2 Disabled"
                    End If


                Catch ex As Exception
                    If DebugModeFlag = True Then
                        MsgBox(ex.Message)
                        MsgBox(ex.StackTrace)
                    End If
                End Try

        End Select

        '# show this in the GlobalVar Data for some reason we don't do this in the Material and Lining Config screen
        Value = AVC5_aiScale1_Type

        '# Assign Ui control objects specific to analog inputs (4-20ma for example)

        Select Case Value
            Case 1
                rbVoltage.Checked = True
                lblMaxInputUnits.Text = "Vdc"
                lblMinInputUnits.Text = "Vdc"
            Case 2
                rbCurrent.Checked = True
                lblMaxInputUnits.Text = "mA"
                lblMinInputUnits.Text = "mA"
            Case 3
                rbResitive.Checked = True
                lblMaxInputUnits.Text = "Ohm"
                lblMinInputUnits.Text = "Ohm"
        End Select

        ' These run after every field has been filled, so any screen values they read are the
        ' refreshed ones rather than stale text.
        Call TestForAlarmCondition()
        Call SetAlarmTextColors()

        Call Calculate_Sensitivity()

        '------- reset Background color to white when leave text field
        cmboValveSize.BackColor = Color.White
        txtMuLow.BackColor = Color.White
        txtMuHigh.BackColor = Color.White
        txtEuLow.BackColor = Color.White
        txtEuHigh.BackColor = Color.White

        txtBACnetDefaultSetpoint.BackColor = Color.White
        cmboBacBaud.BackColor = Color.White

        txtDi00Setpoint.BackColor = Color.White
        txtDi10Setpoint.BackColor = Color.White
        txtDi01Setpoint.BackColor = Color.White
        txtDi11Setpoint.BackColor = Color.White

        txtDi00SetpointDesc.BackColor = Color.White
        txtDi10SetpointDesc.BackColor = Color.White
        txtDi01SetpointDesc.BackColor = Color.White
        txtDi11SetpointDesc.BackColor = Color.White

        rbCommunicationsBacnet.BackColor = Color.Transparent
        rbDryContactInput.BackColor = Color.Transparent
        rbAnalogInput.BackColor = Color.Transparent
        rbFumehoodMode.BackColor = Color.Transparent

        ' The analog-type radio buttons reset to light grey instead of transparent, which keeps
        ' them apart from the other option buttons.
        rbCurrent.BackColor = Color.LightGray
        rbVoltage.BackColor = Color.LightGray
        rbResitive.BackColor = Color.LightGray
        ' The update buttons are hidden after each refresh, so they appear again only when other
        ' code shows them.
        cmdUpdateControllerAo.Visible = False
        cmdConfigBACnet.Visible = False
        cmdUpdateScreen.Visible = False

        txtMaxVertSashWidth.BackColor = Color.White
        txtMaxVertSashHeight.BackColor = Color.White
        txtMaxHorzSashWidth.BackColor = Color.White
        txtMaxHorzSashHeight.BackColor = Color.White

        txtBypassSlotHeight.BackColor = Color.White
        txtAirfoilSlotHeight.BackColor = Color.White

        rbVertSash.BackColor = Color.Transparent
        rbHorzSash.BackColor = Color.Transparent
        rbCombSash.BackColor = Color.Transparent
        rbNoSashInputs.BackColor = Color.Transparent

        txt_vav0_cfg_setpoint.BackColor = Color.White
        txt_vav0_Cfg_cfmMinVol.BackColor = Color.White
        txt_vav0_Cfg_cfmMaxVol.BackColor = Color.White
        txt_vav0_Cfg_fvAlarm_lower_limit.BackColor = Color.White
        txt_vav0_Cfg_fvAlarm_upper_limit.BackColor = Color.White
        txt_vav0_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White

        txt_vav0_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
        txt_vav0_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
        txt_vav0_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
        txt_vav0_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

        txt_vav1_cfg_setpoint.BackColor = Color.White
        txt_vav1_Cfg_cfmMinVol.BackColor = Color.White
        txt_vav1_Cfg_cfmMaxVol.BackColor = Color.White
        txt_vav1_Cfg_fvAlarm_lower_limit.BackColor = Color.White
        txt_vav1_Cfg_fvAlarm_upper_limit.BackColor = Color.White
        txt_vav1_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White

        txt_vav1_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
        txt_vav1_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
        txt_vav1_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
        txt_vav1_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

        txt_vav2_cfg_setpoint.BackColor = Color.White
        txt_vav2_Cfg_cfmMinVol.BackColor = Color.White
        txt_vav2_Cfg_cfmMaxVol.BackColor = Color.White
        txt_vav2_Cfg_fvAlarm_lower_limit.BackColor = Color.White
        txt_vav2_Cfg_fvAlarm_upper_limit.BackColor = Color.White
        txt_vav2_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White

        txt_vav2_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
        txt_vav2_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
        txt_vav2_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
        txt_vav2_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

        txt_vav3_cfg_setpoint.BackColor = Color.White
        txt_vav3_Cfg_cfmMinVol.BackColor = Color.White
        txt_vav3_Cfg_cfmMaxVol.BackColor = Color.White
        txt_vav3_Cfg_fvAlarm_lower_limit.BackColor = Color.White
        txt_vav3_Cfg_fvAlarm_upper_limit.BackColor = Color.White
        txt_vav3_Cfg_fvdevAlarm_upper_limit.BackColor = Color.White

        txt_vav3_Cfg_cfmAlarm_lower_limit.BackColor = Color.White
        txt_vav3_Cfg_cfmAlarm_upper_limit.BackColor = Color.White
        txt_vav3_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White
        txt_vav3_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

        ' The shared alarm enable and delay boxes are reset together, covering all five alarm
        ' types.
        txtvav0123_Cfg_fvAlarm_indelay.BackColor = Color.White
        txtvav0123_Cfg_cfmAlarm_enable.BackColor = Color.White
        txtvav0123_Cfg_cfmAlarm_indelay.BackColor = Color.White
        txtvav0123_Cfg_cfmAlarm_outdelay.BackColor = Color.White
        txtvav0123_Cfg_cfmDevalarm_enable.BackColor = Color.White
        txtvav0123_Cfg_cfmDevalarm_indelay.BackColor = Color.White
        txtvav0123_Cfg_cfmDevalarm_outdelay.BackColor = Color.White
        txtvav0123_Cfg_fvAlarm_enable.BackColor = Color.White
        txtvav0123_Cfg_fvAlarm_outdelay.BackColor = Color.White
        txtvav0123_Cfg_fvdevAlarm_enable.BackColor = Color.White
        txtvav0123_Cfg_fvdevAlarm_indelay.BackColor = Color.White
        txtvav0123_Cfg_fvdevAlarm_outdelay.BackColor = Color.White
        txtvav0123_Cfg_sashpositionalarm_enable.BackColor = Color.White
        txtvav0123_Cfg_sashpositionalarm_indelay.BackColor = Color.White
        txtvav0123_Cfg_sashpositionalarm_outdelay.BackColor = Color.White
        txt_vav0_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

        txt_vav1_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White
        txt_vav2_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White
        txt_vav3_Cfg_sashpositionalarm_upper_limit.BackColor = Color.White

        txt_vav0_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
        txt_vav1_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
        txt_vav2_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White
        txt_vav3_Cfg_cfmDevalarm_lower_limit.BackColor = Color.White

        txt_vav0_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
        txt_vav1_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
        txt_vav2_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White
        txt_vav3_Cfg_fvdevAlarm_lower_limit.BackColor = Color.White

        txt_vav0_Cfg_cfmDevalarm_upper_limit.BackColor = Color.White

        txtpurgeCfgPurgeAct.BackColor = Color.White
        txtpurgeCfgPurgeCfm.BackColor = Color.White
        rbPurgeUsingActuatorOverride.BackColor = Color.Transparent
        rbPurgeUsingCfmOverride.BackColor = Color.Transparent
        rbPurgeDisabled.BackColor = Color.Transparent
        rbPurgeUsingFSCFM.BackColor = Color.Transparent

        ' The BACnet units combo and device-id box are reset last, even though both were hidden
        ' earlier in this method.
        CmboUnits.BackColor = Color.White
        txtbacDevId.BackColor = Color.White

    End Sub

End Class
