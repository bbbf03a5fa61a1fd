Partial Public Class frmAVC_SelectSetpointInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Write_* routine is fed through the shared slots v1 to v17, so each group of
    ''' assignments must stay directly in front of its own write. A slot that is not set again keeps
    ''' whatever the previous write left in it. Each write is followed by WaitTicker, and only then
    ''' are the slots refilled for the next write.
    ''' </summary>
    Private Sub UpdateControllerAo()
        ' Keeps the typed instance number in one variable, so the value staged in v1 and the text
        ' later shown on the identification screen are the same.
        Dim newParameterAddress As String
        ' Declared as Object so the result of openMessageForm can be compared with DialogResult.OK
        ' without a cast.
        Dim messageRsp As Object

        ' A changed device instance is written only if the technician confirms. Cancel keeps the
        ' old number, but every write below still runs.
        If txtbacDevId.Text <> BACnetDeviceId Then
            newParameterAddress = txtbacDevId.Text
            ' The prompt shows the stored number next to the typed one and offers OK and Cancel
            ' only.
            messageRsp = openMessageForm("Please Confirm:" + vbCrLf _
                        + vbCrLf + "The BACnet Device Object Instance Number will be changed from " + CStr(BACnetDeviceId) + " to " + txtbacDevId.Text _
                         + vbCrLf + vbCrLf + "WARNING: This will increment the BACnet Database Version Number" + vbCrLf + vbCrLf,
                        PublicMessageOptions.OKCANCEL, "Warning")

            ' Any result other than OK skips both the write and the label update. The text box
            ' keeps the typed number, so the comparison above stays unequal on the next update
            ' until the two agree.
            If messageRsp = DialogResult.OK Then
                ' Write_bacDevId reads the new number from v1, so it must be staged before the
                ' call.
                v1 = newParameterAddress
                ' The instance write comes before every source-mode write, so a confirmed change
                ' goes out first.
                Write_bacDevId()
                ' The pause comes before the identification label is touched.
                WaitTicker(10)
                ' The identification screen label is updated only after the write has been issued
                ' and the pause has passed.
                frmAVC_Identification.lblbacDevId.Text = newParameterAddress
            End If
        End If

        ' If no source button is checked, no branch runs: nothing below is written and no
        ' highlighting is reset, yet the closing scaling write and the refresh still happen.
        If rbAnalogInput.Checked = True Then
            '--------------------------------------------------------
            v1 = "0"
            ' The source-mode write takes three slots. Only v1 changes between branches ("0" here,
            ' "2" for BACnet, "1" for dry contact, "3" for fume hood). v2 and v3 resend the stored
            ' out-of-service values unchanged.
            v2 = AVC5_avSet2_oosMinSashPercent
            v3 = AVC5_avSet3_oosVolCtrlStpt
            ' This source-mode write is the first write in every branch, so the mode is set before
            ' any value that belongs to it.
            Write_AVC5_avSet()
            WaitTicker(10)
            '--------------------------------------------------------
            Dim inputType As String = "0"
            ' These are three separate Ifs, not an ElseIf chain. If more than one button were
            ' checked, the last test wins: resistive over current over voltage. With none checked,
            ' inputType stays "0".
            If rbVoltage.Checked = True Then
                inputType = "1"
            End If
            ' For example, with only rbCurrent checked, inputType ends as "2" and reaches the
            ' controller in v7.
            If rbCurrent.Checked = True Then
                inputType = "2"
            End If
            ' Resistive is tested last, so it overrides the two tests above when both are true.
            If rbResitive.Checked = True Then
                inputType = "3"
            End If

            ' Slots v1 to v11 resend the stored scale values unchanged, except v7, which carries
            ' the signal type chosen on screen.
            v1 = AVC5_aiScale1_FullScaleInput
            v2 = AVC5_aiScale1_Vref
            v3 = AVC5_aiScale1_PrimaryCal1x
            v4 = AVC5_aiScale1_PrimaryCal1y
            v5 = AVC5_aiScale1_PrimaryCal2x
            v6 = AVC5_aiScale1_PrimaryCal2y
            v7 = inputType
            v8 = AVC5_aiScale1_TypeP1
            v9 = AVC5_aiScale1_TypeP2
            v10 = AVC5_aiScale1_TypeP3
            v11 = AVC5_aiScale1_TypeP4
            ' Measured-unit limits are sent as typed. Engineering-unit limits are converted to cfm
            ' first and sent twice, in slots 13 and 15 and again in 16 and 17.
            v12 = txtMuLow.Text
            ' ConvertUiUnitsToCfm receives the raw text here. The closing write at the end of the
            ' method passes its text through Val first.
            v13 = ConvertUiUnitsToCfm(txtEuLow.Text)
            v14 = txtMuHigh.Text
            v15 = ConvertUiUnitsToCfm(txtEuHigh.Text)
            v16 = ConvertUiUnitsToCfm(txtEuLow.Text)
            v17 = ConvertUiUnitsToCfm(txtEuHigh.Text)
            ' This write fills all seventeen slots. After the If block, the closing scaling write
            ' sends the same record again with v7 from AVC5_aiScale1_Type, v12 to v15 from the
            ' stored secondary calibration values, and v16 and v17 from the UVL boxes.
            Write_AVC5_aiScale_1()
            ' The pause also separates the scaling write from the sensitivity calculation that
            ' follows.
            WaitTicker(10)

            ' Sensitivity is recalculated after the writes in the analog, BACnet and dry contact
            ' branches. The fume hood branch does not call it.
            Call Calculate_Sensitivity()

            ' Highlighting is reset only after all writes of the branch have been issued. Text
            ' fields return to white, source buttons to transparent and signal-type buttons to
            ' light gray.
            cmboValveSize.BackColor = Color.White
            ' The same colour reset is repeated in each branch, so a field added to one reset
            ' block is not reset in the others.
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
            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray
            rbResitive.BackColor = Color.LightGray
            txtUVLMax.BackColor = Color.White
            txtUVLMin.BackColor = Color.White
            ' Both update buttons are hidden once this branch has finished its writes.
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False
            '--------------------------------------------------------------------
        ElseIf rbCommunicationsBacnet.Checked = True Then

            ' "2" selects BACnet as the source. Slots v2 and v3 again resend the stored
            ' out-of-service values.
            v1 = "2"
            v2 = AVC5_avSet2_oosMinSashPercent
            v3 = AVC5_avSet3_oosVolCtrlStpt
            ' The longer pause that follows applies only to this write.
            Write_AVC5_avSet()
            ' The pause after switching to BACnet is 15 ticks, against 10 after every other write.
            WaitTicker(15)

            ' The default setpoint is sent as typed, without ConvertUiUnitsToCfm, unlike the dry
            ' contact setpoints.
            v1 = txtBACnetDefaultSetpoint.Text
            ' The safe-setpoint write reads only v1. Slots v2 and v3 still hold the out-of-service
            ' values staged for the source-mode write.
            Write_AVC5_flSafeSet()
            WaitTicker(10)

            ' Baud rate shares its write with the device object name and description, so those are
            ' resent from their stored values.
            v1 = cmboBacBaud.Text
            v2 = BACnetDeviceObjectName
            v3 = BACnetDeviceObjectDescription
            ' Three slots are staged, so the stored object name and description are sent along
            ' with the new baud rate every time.
            Write_bacBaud()
            WaitTicker(10)

            ' SelectedIndex is -1 when no unit is chosen, and that -1 is sent as is.
            v1 = CmboUnits.SelectedIndex
            ' Only v1 comes from the screen. The velocity, volume and display units and the
            ' display mode in v2 to v5 are resent from stored values, so the write changes just
            ' the selected unit.
            v2 = AVC5_BacNetVelUnits
            v3 = AVC5_DisplayVolUnits
            v4 = AVC5_DisplayVelUnits
            v5 = AVC5_FhDisplayMode

            ' The units write receives five slots. Slots v6 and above are not set here and keep
            ' earlier values.
            Write_AVC5_flUnits()

            WaitTicker(10)

            ' Sensitivity is recalculated after the units write and its pause, before the
            ' highlighting reset.
            Call Calculate_Sensitivity()

            ' The colour reset starts only after the last BACnet write and the sensitivity
            ' calculation.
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
            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray
            txtUVLMax.BackColor = Color.White
            txtUVLMin.BackColor = Color.White
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False
            '------------------------------------------------
        ElseIf rbDryContactInput.Checked = True Then
            ' "1" selects dry contact as the source. The remaining avSet slots are the same stored
            ' values as in the other branches.
            v1 = "1"
            v2 = AVC5_avSet2_oosMinSashPercent
            v3 = AVC5_avSet3_oosVolCtrlStpt
            Write_AVC5_avSet()
            WaitTicker(10)

            ' Val gives 0 for non-numeric firmware text, so such a level only falls inside the
            ' range if the range starts at 0. Inside the range, or on the two named device types,
            ' the four setpoints go out in 00, 10, 01, 11 order and both digital input
            ' configurations are written. Otherwise they go out in 11, 01, 10, 00 order and the
            ' input configurations are left as they are.
            If (Val(FirmwareLevelTest) >= AVC5_FirmwareLevelFHMStart And Val(FirmwareLevelTest) <= AVC5_FirmwareLevelFHMEnd) Or DeviceType = "AVC4000" Or DeviceType = "AVC2000" Then
                ' Each setpoint passes through ConvertUiUnitsToCfm before it is sent. In this
                ' ordering the 00 setpoint goes to v1 and the 11 setpoint to v4.
                v1 = ConvertUiUnitsToCfm(txtDi00Setpoint.Text)
                v2 = ConvertUiUnitsToCfm(txtDi10Setpoint.Text)
                v3 = ConvertUiUnitsToCfm(txtDi01Setpoint.Text)
                v4 = ConvertUiUnitsToCfm(txtDi11Setpoint.Text)
                ' The setpoint write takes four slots. Which contact lands in which slot depends
                ' on the firmware test above.
                Write_AVC5_cavSet()
                WaitTicker(10)

                ' In both orderings the descriptions are sent 11, 01, 10, 00 to names 1 to 4, so
                ' name 1 always holds the 11 contact description. Each description passes through
                ' EnCode_String_Text before it is sent.
                Dim value As String = EnCode_String_Text(txtDi11SetpointDesc.Text)
                v1 = value
                ' Each name has its own write routine, and every one reads only v1, so v1 is
                ' restaged before each call.
                Write_AVC5_cavSetName_1()
                WaitTicker(10)

                value = EnCode_String_Text(txtDi01SetpointDesc.Text)
                v1 = value
                ' The 01 contact description goes to name 2 in both orderings.
                Write_AVC5_cavSetName_2()
                WaitTicker(10)

                value = EnCode_String_Text(txtDi10SetpointDesc.Text)
                v1 = value
                ' The 10 contact description goes to name 3 in both orderings.
                Write_AVC5_cavSetName_3()
                WaitTicker(10)

                value = EnCode_String_Text(txtDi00SetpointDesc.Text)
                v1 = value
                ' The 00 contact description goes to name 4, the last of the four name writes.
                Write_AVC5_cavSetName_4()
                WaitTicker(10)

                ' In this ordering sensitivity is recalculated before the two digital input
                ' configuration writes, not after them.
                Call Calculate_Sensitivity()

                ' Both digital inputs receive the same four values, and only in the firmware-range
                ' branch.
                v1 = "0"
                v2 = "0"
                v3 = "1"
                v4 = "CV"
                ' The configuration for input 0 is written first, then input 1 with identical
                ' slots.
                Write_AVC5diCfg0()
                WaitTicker(10)
                '---------------------------------------------------
                v1 = "0"
                v2 = "0"
                v3 = "1"
                v4 = "CV"
                ' After this pause the branch falls through to the shared colour reset below.
                Write_AVC5diCfg1()
                WaitTicker(10)

            Else
                ' Reversed ordering: the 11 setpoint goes to v1 and the 00 setpoint to v4. Every
                ' value still passes through ConvertUiUnitsToCfm.
                v1 = ConvertUiUnitsToCfm(txtDi11Setpoint.Text)
                v2 = ConvertUiUnitsToCfm(txtDi01Setpoint.Text)
                v3 = ConvertUiUnitsToCfm(txtDi10Setpoint.Text)
                v4 = ConvertUiUnitsToCfm(txtDi00Setpoint.Text)
                ' The same four-slot setpoint write as the firmware-range path, but with the
                ' reversed slot order.
                Write_AVC5_cavSet()
                WaitTicker(10)

                Dim value As String = EnCode_String_Text(txtDi11SetpointDesc.Text)
                v1 = value
                ' The name writes in this path match the other path call for call.
                Write_AVC5_cavSetName_1()
                WaitTicker(10)

                value = EnCode_String_Text(txtDi01SetpointDesc.Text)
                v1 = value
                Write_AVC5_cavSetName_2()
                WaitTicker(10)

                value = EnCode_String_Text(txtDi10SetpointDesc.Text)
                v1 = value
                Write_AVC5_cavSetName_3()
                WaitTicker(10)

                value = EnCode_String_Text(txtDi00SetpointDesc.Text)
                v1 = value
                Write_AVC5_cavSetName_4()
                WaitTicker(10)

                ' This path ends with the sensitivity calculation. No digital input configuration
                ' is written.
                Call Calculate_Sensitivity()
            End If

            ' The reset runs after either firmware path has finished, since it sits outside the
            ' inner If.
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
            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray
            txtUVLMax.BackColor = Color.White
            txtUVLMin.BackColor = Color.White
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False
            '------------------------------------------------
        ElseIf rbFumehoodMode.Checked = True Then
            ' "3" selects fume hood mode. Everything written after this in the branch is specific
            ' to fume hood setup.
            v1 = "3"
            v2 = AVC5_avSet2_oosMinSashPercent
            v3 = AVC5_avSet3_oosVolCtrlStpt
            Write_AVC5_avSet()
            WaitTicker(10)

            ' Fume hood mode writes a cfm bias of 0.
            v1 = "0"
            ' The bias write reads only v1, which was just set to "0".
            Write_AVC5_cfmBiasSet()
            WaitTicker(10)

            'Vertical sash
            v1 = Val(txtMaxVertSashWidth.Text) / 12 'feet
            ' These sash sizes are entered in inches and sent in feet, for example 60 / 12 = 5.
            ' Val reads blank or non-numeric text as 0, so the writes below still run after the
            ' source mode and cfm bias have been written.
            v2 = Val(txtMaxVertSashHeight.Text) / 12 'feet
            ' Slot order matters to Write_AVC5_sashDef: vertical width, vertical height, airfoil
            ' slot, bypass slot, then horizontal width and height.
            v3 = Val(txtAirfoilSlotHeight.Text) / 12 'feet
            v4 = Val(txtBypassSlotHeight.Text) / 12 'feet
            'horizontal sash
            v5 = Val(txtMaxHorzSashWidth.Text) / 12 'feet
            ' Horizontal sizes use the same inch-to-foot division. For example, 30 entered gives
            ' 2.5.
            v6 = Val(txtMaxHorzSashHeight.Text) / 12 'feet
            ' The sash mode is taken from SashModeSelect as it stands, not read from the sash
            ' radio buttons here.
            v7 = SashModeSelect
            'fvOpenAreaAdjust
            v8 = AVC5_sashDefFvOpenAreaAdjust
            ' Slots v8 to v14 resend the stored sash definition values, including the raw open
            ' limits, so this write changes only the sizes and mode.
            v9 = AVC5_sashDefSashSensorFaultEnable
            v10 = AVC5_sashDefMaxVertOpenRaw
            v11 = AVC5_sashDefMinVertOpenRaw
            v12 = AVC5_sashDefMaxHorzOpenRaw
            v13 = AVC5_sashDefMinHorzOpenRaw
            v14 = AVC5_sashDefVertSashSensors
            ' The sash definition write uses fourteen slots. Slots v15 to v17 are not set here.
            Write_AVC5_sashDef()
            WaitTicker(10)

            '---------------------------------------------------------------------------
            'avc08 
            v1 = "set"
            ' The tag in v1 selects which record of this channel is written. Records that use
            ' fewer slots clear the rest to Nothing, so v5 to v7 do not carry the horizontal sash
            ' sizes and SashModeSelect staged for the sash write.
            v2 = txt_vav0_cfg_setpoint.Text
            ' The channel setpoint and the minimum and maximum volumes are sent as typed, without
            ' ConvertUiUnitsToCfm, unlike the dry contact setpoints.
            v3 = txt_vav0_Cfg_cfmMinVol.Text
            v4 = txt_vav0_Cfg_cfmMaxVol.Text
            v5 = Nothing
            v6 = Nothing
            v7 = Nothing
            ' Write_AVC5_vavCfg_0 is called six times for channel 0. Each call sends a different
            ' record, selected by the tag in v1.
            Write_AVC5_vavCfg_0()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmalrm"
            ' Delays and enable flags come from the txtvav0123 fields shared by all four channels.
            ' Only the limits and setpoints are read per channel.
            v2 = txtvav0123_Cfg_cfmAlarm_indelay.Text
            ' In and out delays go in v2 and v3 for every alarm record.
            v3 = txtvav0123_Cfg_cfmAlarm_outdelay.Text
            v4 = txt_vav0_Cfg_cfmAlarm_lower_limit.Text
            v5 = txt_vav0_Cfg_cfmAlarm_upper_limit.Text
            ' The enable value is the raw text of the shared box, so whatever is typed there is
            ' sent unchecked.
            v6 = txtvav0123_Cfg_cfmAlarm_enable.Text
            v7 = Nothing
            ' The cfm alarm record for channel 0 is written.
            Write_AVC5_vavCfg_0()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmdev"
            ' The deviation alarm record uses the same slot layout as the cfm alarm record:
            ' delays, lower and upper limits, enable.
            v2 = txtvav0123_Cfg_cfmDevalarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmDevalarm_outdelay.Text
            v4 = txt_vav0_Cfg_cfmDevalarm_lower_limit.Text
            v5 = txt_vav0_Cfg_cfmDevalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmDevalarm_enable.Text
            v7 = Nothing
            ' The cfm deviation record for channel 0 is written.
            Write_AVC5_vavCfg_0()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvalrm"
            ' Face velocity alarm, same five-slot layout.
            v2 = txtvav0123_Cfg_fvAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvAlarm_outdelay.Text
            v4 = txt_vav0_Cfg_fvAlarm_lower_limit.Text
            v5 = txt_vav0_Cfg_fvAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvAlarm_enable.Text
            v7 = Nothing
            ' The face velocity alarm record for channel 0 is written.
            Write_AVC5_vavCfg_0()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvdev"
            ' Face velocity deviation alarm, same layout again.
            v2 = txtvav0123_Cfg_fvdevAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvdevAlarm_outdelay.Text
            v4 = txt_vav0_Cfg_fvdevAlarm_lower_limit.Text
            v5 = txt_vav0_Cfg_fvdevAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvdevAlarm_enable.Text
            v7 = Nothing
            ' The face velocity deviation record for channel 0 is written.
            Write_AVC5_vavCfg_0()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "sashalrm"
            ' The sash position record reuses the shared delay and enable boxes like the other
            ' alarm records.
            v2 = txtvav0123_Cfg_sashpositionalarm_indelay.Text
            v3 = txtvav0123_Cfg_sashpositionalarm_outdelay.Text
            ' The sash position lower limit comes from a stored value, not from a text box, so it
            ' cannot be edited on this screen.
            v4 = AVC5_vavCfg0SashPositionAlarmLowerLimit
            ' The upper limit here comes from the channel's own text box, unlike the lower limit
            ' above it.
            v5 = txt_vav0_Cfg_sashpositionalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_sashpositionalarm_enable.Text
            ' The sashalrm record is the only one that fills v7, with that channel's stored relay
            ' inversion flag.
            v7 = AVC5_vavCfg0RelayInverted
            ' This is the last of the six records for channel 0.
            Write_AVC5_vavCfg_0()
            WaitTicker(10)
            '---------------------------------------------------------------------------

            'avc9 
            v1 = "set"
            ' Channel 1 repeats channel 0's six-record sequence with the _vav1_ boxes and
            ' Write_AVC5_vavCfg_1. The shared txtvav0123 delays and enables are the same for every
            ' channel.
            v2 = txt_vav1_cfg_setpoint.Text
            v3 = txt_vav1_Cfg_cfmMinVol.Text
            v4 = txt_vav1_Cfg_cfmMaxVol.Text
            v5 = Nothing
            v6 = Nothing
            v7 = Nothing
            ' The setpoint record for channel 1 is written.
            Write_AVC5_vavCfg_1()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmalrm"
            v2 = txtvav0123_Cfg_cfmAlarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmAlarm_outdelay.Text
            ' The limits are read from channel 1's boxes.
            v4 = txt_vav1_Cfg_cfmAlarm_lower_limit.Text
            v5 = txt_vav1_Cfg_cfmAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_1()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmdev"
            v2 = txtvav0123_Cfg_cfmDevalarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmDevalarm_outdelay.Text
            v4 = txt_vav1_Cfg_cfmDevalarm_lower_limit.Text
            v5 = txt_vav1_Cfg_cfmDevalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmDevalarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_1()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvalrm"
            v2 = txtvav0123_Cfg_fvAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvAlarm_outdelay.Text
            v4 = txt_vav1_Cfg_fvAlarm_lower_limit.Text
            v5 = txt_vav1_Cfg_fvAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_1()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvdev"
            v2 = txtvav0123_Cfg_fvdevAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvdevAlarm_outdelay.Text
            v4 = txt_vav1_Cfg_fvdevAlarm_lower_limit.Text
            v5 = txt_vav1_Cfg_fvdevAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvdevAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_1()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "sashalrm"
            v2 = txtvav0123_Cfg_sashpositionalarm_indelay.Text
            v3 = txtvav0123_Cfg_sashpositionalarm_outdelay.Text
            ' Channel 1 keeps its own stored sash lower limit.
            v4 = AVC5_vavCfg1SashPositionAlarmLowerLimit
            v5 = txt_vav1_Cfg_sashpositionalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_sashpositionalarm_enable.Text
            ' Channel 1 also keeps its own stored relay inversion flag.
            v7 = AVC5_vavCfg1RelayInverted
            Write_AVC5_vavCfg_1()
            WaitTicker(10)
            '---------------------------------------------------------------------------

            'avc10
            v1 = "set"
            ' Channel 2 follows the same six-record sequence through Write_AVC5_vavCfg_2.
            v2 = txt_vav2_cfg_setpoint.Text
            v3 = txt_vav2_Cfg_cfmMinVol.Text
            v4 = txt_vav2_Cfg_cfmMaxVol.Text
            v5 = Nothing
            v6 = Nothing
            v7 = Nothing
            ' The setpoint record for channel 2 is written.
            Write_AVC5_vavCfg_2()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmalrm"
            v2 = txtvav0123_Cfg_cfmAlarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmAlarm_outdelay.Text
            v4 = txt_vav2_Cfg_cfmAlarm_lower_limit.Text
            v5 = txt_vav2_Cfg_cfmAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_2()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmdev"
            v2 = txtvav0123_Cfg_cfmDevalarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmDevalarm_outdelay.Text
            v4 = txt_vav2_Cfg_cfmDevalarm_lower_limit.Text
            v5 = txt_vav2_Cfg_cfmDevalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmDevalarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_2()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvalrm"
            v2 = txtvav0123_Cfg_fvAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvAlarm_outdelay.Text
            v4 = txt_vav2_Cfg_fvAlarm_lower_limit.Text
            v5 = txt_vav2_Cfg_fvAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_2()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvdev"
            v2 = txtvav0123_Cfg_fvdevAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvdevAlarm_outdelay.Text
            v4 = txt_vav2_Cfg_fvdevAlarm_lower_limit.Text
            v5 = txt_vav2_Cfg_fvdevAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvdevAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_2()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "sashalrm"
            v2 = txtvav0123_Cfg_sashpositionalarm_indelay.Text
            v3 = txtvav0123_Cfg_sashpositionalarm_outdelay.Text
            ' The lower limit is the stored value for channel 2.
            v4 = AVC5_vavCfg2SashPositionAlarmLowerLimit
            v5 = txt_vav2_Cfg_sashpositionalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_sashpositionalarm_enable.Text
            ' Channel 2's stored relay inversion flag goes in v7.
            v7 = AVC5_vavCfg2RelayInverted
            Write_AVC5_vavCfg_2()
            WaitTicker(10)
            '---------------------------------------------------------------------------

            'avc11
            v1 = "set"
            ' Channel 3 is the last channel to go through the six-record sequence, using
            ' Write_AVC5_vavCfg_3.
            v2 = txt_vav3_cfg_setpoint.Text
            v3 = txt_vav3_Cfg_cfmMinVol.Text
            v4 = txt_vav3_Cfg_cfmMaxVol.Text
            v5 = Nothing
            v6 = Nothing
            v7 = Nothing
            ' The setpoint record for channel 3 is written.
            Write_AVC5_vavCfg_3()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmalrm"
            v2 = txtvav0123_Cfg_cfmAlarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmAlarm_outdelay.Text
            v4 = txt_vav3_Cfg_cfmAlarm_lower_limit.Text
            v5 = txt_vav3_Cfg_cfmAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_3()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "cfmdev"
            v2 = txtvav0123_Cfg_cfmDevalarm_indelay.Text
            v3 = txtvav0123_Cfg_cfmDevalarm_outdelay.Text
            v4 = txt_vav3_Cfg_cfmDevalarm_lower_limit.Text
            v5 = txt_vav3_Cfg_cfmDevalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_cfmDevalarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_3()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvalrm"
            v2 = txtvav0123_Cfg_fvAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvAlarm_outdelay.Text
            v4 = txt_vav3_Cfg_fvAlarm_lower_limit.Text
            v5 = txt_vav3_Cfg_fvAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_3()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "fvdev"
            v2 = txtvav0123_Cfg_fvdevAlarm_indelay.Text
            v3 = txtvav0123_Cfg_fvdevAlarm_outdelay.Text
            v4 = txt_vav3_Cfg_fvdevAlarm_lower_limit.Text
            v5 = txt_vav3_Cfg_fvdevAlarm_upper_limit.Text
            v6 = txtvav0123_Cfg_fvdevAlarm_enable.Text
            v7 = Nothing
            Write_AVC5_vavCfg_3()
            WaitTicker(10)
            '---------------------------------------------------------------------------
            v1 = "sashalrm"
            v2 = txtvav0123_Cfg_sashpositionalarm_indelay.Text
            v3 = txtvav0123_Cfg_sashpositionalarm_outdelay.Text
            ' The stored sash lower limit for channel 3 is used.
            v4 = AVC5_vavCfg3SashPositionAlarmLowerLimit
            v5 = txt_vav3_Cfg_sashpositionalarm_upper_limit.Text
            v6 = txtvav0123_Cfg_sashpositionalarm_enable.Text
            ' Channel 3's stored relay inversion flag goes in v7.
            v7 = AVC5_vavCfg3RelayInverted
            Write_AVC5_vavCfg_3()
            ' After this pause all twenty-four channel records have been sent, six for each of
            ' four channels.
            WaitTicker(10)
            '---------------------------------------------------------------------------
            'avc14 
            v1 = PurgeCfgHowPurgeTemp
            ' The purge write takes three values. The fourth slot is cleared so nothing left from
            ' the previous channel write is sent.
            v2 = txtpurgeCfgPurgeAct.Text
            ' The purge method in v1 comes from the stored PurgeCfgHowPurgeTemp, while the
            ' actuator and cfm purge values are read from their text boxes as typed.
            v3 = txtpurgeCfgPurgeCfm.Text
            v4 = Nothing
            ' The purge write is the last write of the fume hood branch before its colour reset.
            Write_AVC5_purgeCfg()
            WaitTicker(10)
            '----------------------------------------------------------------
            cmboValveSize.BackColor = Color.White
            ' This reset covers the fields of the other branches as well as the sash, channel and
            ' purge fields this branch wrote.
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
            rbCurrent.BackColor = Color.LightGray
            rbVoltage.BackColor = Color.LightGray
            rbResitive.BackColor = Color.LightGray
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False
            cmdUpdateControllerAo.Visible = False
            cmdUpdateScreen.Visible = False
            ' The sash size boxes and the sash mode buttons are reset here, in this branch only.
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
            ' The channel setpoint, volume and limit boxes for all four channels follow.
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
            ' The shared delay and enable boxes are reset once, since all four channels read them.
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
            ' The purge boxes and purge method buttons are reset last, along with the UVL boxes.
            txtpurgeCfgPurgeAct.BackColor = Color.White
            txtpurgeCfgPurgeCfm.BackColor = Color.White
            rbPurgeUsingActuatorOverride.BackColor = Color.Transparent
            rbPurgeUsingCfmOverride.BackColor = Color.Transparent
            rbPurgeDisabled.BackColor = Color.Transparent
            rbPurgeUsingFSCFM.BackColor = Color.Transparent
            txtUVLMax.BackColor = Color.White
            txtUVLMin.BackColor = Color.White
        End If

        '------------------------------------------------
        'avc13 
        v1 = AVC5_aiScale1_FullScaleInput
        ' The closing scaling write runs after whichever branch ran, and also when no source
        ' button is checked. Slots v1 to v15 all come from stored values.
        v2 = AVC5_aiScale1_Vref
        v3 = AVC5_aiScale1_PrimaryCal1x
        v4 = AVC5_aiScale1_PrimaryCal1y
        v5 = AVC5_aiScale1_PrimaryCal2x
        v6 = AVC5_aiScale1_PrimaryCal2y
        ' The stored type is sent here. In the analog branch this replaces the on-screen inputType
        ' sent in the earlier scaling write.
        v7 = AVC5_aiScale1_Type
        v8 = AVC5_aiScale1_TypeP1
        v9 = AVC5_aiScale1_TypeP2
        v10 = AVC5_aiScale1_TypeP3
        v11 = AVC5_aiScale1_TypeP4
        ' Slots v12 to v15 take the stored secondary calibration values. In the analog branch they
        ' replace the measured and engineering limits sent earlier in these slots.
        v12 = AVC5_aiScale1_SecondaryCal1x
        v13 = AVC5_aiScale1_SecondaryCal1y
        v14 = AVC5_aiScale1_SecondaryCal2x
        v15 = AVC5_aiScale1_SecondaryCal2y
        ' Val returns 0 for blank or non-numeric text, so an empty UVL box reaches
        ' ConvertUiUnitsToCfm as 0 rather than raising an error.
        v16 = ConvertUiUnitsToCfm(Val(txtUVLMin.Text))
        ' Val reads leading digits, so for example "250 cfm" becomes 250 before the conversion.
        v17 = ConvertUiUnitsToCfm(Val(txtUVLMax.Text))
        ' This write sends all seventeen slots, with the UVL limits in v16 and v17.
        Write_AVC5_aiScale_1()
        ' The pause is the last one before the screen refresh.
        WaitTicker(10)

        '---------------------------------------------------------
        Call RefreshScreenData()

    End Sub


End Class
