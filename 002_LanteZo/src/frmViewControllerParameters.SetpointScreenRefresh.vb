' Fills the read-only labels and option buttons of the controller-parameter form from shared
' variables, one tab after another: setpoints, calibration, configuration, information,
' commission, then the alarm, analog input, dry contact, BACnet and analog output details. Nothing
' here reads from the device; each label shows whatever the shared variables hold when
' RefreshSPScreen runs. Airflow figures go through ConvertCfmToUiUnits and UiUnitsText, and mode
' codes go through AoCfgModeConverter and VolUnitConverter. BoardInstalled turns hardware flags
' into text. Two menu handlers set PrintAllTabs before calling PrintTab.
Imports Microsoft.VisualBasic.PowerPacks


Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tab's text is set first and its DeviceType layout second. Every device branch sets
    ''' Visible explicitly both ways, so calling this again after DeviceType changes restores the
    ''' controls a previous call hid.
    ''' </summary>
    Private Sub RefreshSPScreen()

            '*** This is the Setpoints Tab ***

            lblAdj_adjVol0.Text = Format(Val(adjCfm0) * 100, "#0") & " %"
            ' On the max-CFM lines below, the "#0 " pattern leaves a trailing space in the text,
            ' and that text, not a number, is what ConvertCfmToUiUnits receives before the unit
            ' text is added.
            lblAdj_adjVol1.Text = Format(Val(adjCfm1) * 100, "#0") & " %"

            'Channel 1-2
            lblAdj_maxCfm1_2.Text = ConvertCfmToUiUnits(Format(Val(maxCfm1_2), "#0 ")) & " " & UiUnitsText
            'Channel 3-4
            lblAdj_maxCfm3_4.Text = ConvertCfmToUiUnits(Format(Val(maxCfm3_4), "#0 ")) & " " & UiUnitsText


            '1/6/2014
        If (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
            ' AVC4000 and AVC2000 get only the channel 1-2 column, so the channel 3-4 entries are
            ' hidden. The remaining labels are widened from 70 to 140 to take the freed width.
            Label41.Visible = False
            lblAdj_adjVol1.Visible = False
            lblAdj_maxCfm3_4.Visible = False
            Label1.Text = "Valve Sensor"
            Label36.Size = New Point(140, 22)
            lblAdj_adjVol0.Size = New Point(140, 24)
            lblAdj_maxCfm1_2.Size = New Point(140, 25)

            Label70.Text = "Sensor Calibration"
        Else
                ' Restores the two-column layout at width 70 with both channel columns visible.
                Label41.Visible = True
                lblAdj_adjVol1.Visible = True
                lblAdj_maxCfm3_4.Visible = True
            Label36.Size = New Point(70, 22)
            lblAdj_adjVol0.Size = New Point(70, 24)
            lblAdj_maxCfm1_2.Size = New Point(70, 25)
            Label70.Text = "Sensor 1-2 Calibration"
        End If

            '*** This is the Calibration Tab ***

            'Channels 1 - 2
            lblCal_fpmCalLoHz.Text = Mod1_PublicVars.CfmCal0Ch1_2LowHz
            ' Hz points are shown as stored, and only the CFM points are converted to the UI
            ' units.
            lblCal_fpmCalLoFpm.Text = ConvertCfmToUiUnits(Mod1_PublicVars.CfmCal0Ch1_2LowCfm)
            lblCal_fpmCalhighHz.Text = Mod1_PublicVars.CfmCal0Ch1_2HighHz
            lblCal_fpmCalHighFpm.Text = ConvertCfmToUiUnits(Mod1_PublicVars.CfmCal0Ch1_2HighCfm)
            ' There are four on and four off sensor values. Entries 3 and 4 are hidden below for
            ' the two device types.
            lblCal_sensorOn1.Text = Mod1_PublicVars.lfecOn1
            lblCal_sensorOn2.Text = Mod1_PublicVars.lfecOn2
            lblCal_sensorOn3.Text = Mod1_PublicVars.lfecOn3
            lblCal_sensorOn4.Text = Mod1_PublicVars.lfecOn4
            lblCal_sensorOff1.Text = Mod1_PublicVars.lfecOff1
            lblCal_sensorOff2.Text = Mod1_PublicVars.lfecOff2
            lblCal_sensorOff3.Text = Mod1_PublicVars.lfecOff3
            lblCal_sensorOff4.Text = Mod1_PublicVars.lfecOff4

            '1/6/2014
            If (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                ' Hides the sensor 3 and 4 on/off rows and their captions for AVC4000/AVC2000.
                Label84.Visible = False  '1-2 calibration: standard flow
                Label53.Visible = False
                lblCal_sensorOn3.Visible = False
                lblCal_sensorOn4.Visible = False
                Label100.Visible = False
                Label99.Visible = False
                lblCal_sensorOff3.Visible = False
                lblCal_sensorOff4.Visible = False
            Else
                Label84.Visible = True  '1-2 calibration: standard flow
                Label53.Visible = True
                lblCal_sensorOn3.Visible = True
                lblCal_sensorOn4.Visible = True
                Label100.Visible = True
                Label99.Visible = True
                lblCal_sensorOff3.Visible = True
                lblCal_sensorOff4.Visible = True
            End If

            '*** This is the Configuration Tab ***

            'Primary Volume Display Units
            lblCfg_flUnits1VolDisplay.Text = VolUnitConverter(AVC5_DisplayVolUnits)
        'Primary Velocity Display Units 
        Select Case AVC5_DisplayVelUnits
            ' Code 0 is FPM and 1 is MPS. Any other code leaves the label's earlier text in place.
            Case 0
                lblCfg_flUnits1VelDisplay.Text = "FPM"
            Case 1
                lblCfg_flUnits1VelDisplay.Text = "MPS"
        End Select

            '1/6/2014
            If (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                ' The primary display-unit rows apply only to other device types and are hidden
                ' for AVC4000/AVC2000.
                lblCfg_flUnits1VolDisplay.Visible = False
                Label35.Visible = False
                Label6.Visible = False
                Label156.Visible = False
                lblCfg_flUnits1VelDisplay.Visible = False
            Else
                lblCfg_flUnits1VolDisplay.Visible = True
                Label35.Visible = True
                Label6.Visible = True
                Label156.Visible = True
                lblCfg_flUnits1VelDisplay.Visible = True
            End If

            'Number of Active Channels
            lblCfg_actCh.Text = ActiveChannels

            'Adjust BACnet Control statuses depending on whether it is an AVC5000 or AVC4000/2000
            '1/6/2014
        If BACnetBoardStatus = 1 Or (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
            ' The speed is shown when the board flag is exactly 1, or for AVC4000/AVC2000 whatever
            ' the flag is. BoardInstalled on the information tab counts any nonzero flag as
            ' installed, so a flag of 2 shows "Yes" there but "Not Installed" here.
            lblCfg_bacBaud.Text = BACnetSpeed
            lblCfg_BACnet.Text = "BACnet"
        Else
            lblCfg_bacBaud.Text = "Optional BACnet Hardware Is Not Installed"
            lblCfg_BACnet.Text = "BACnet - Hardware Not Installed"
        End If

            'BACnet Device Object Description
            lblCfg_bacdeviceobjectDescription.Text = BACnetDeviceObjectDescription
            'BACnet Device Object Name
            lblCfg_bacDeviceobjectName.Text = BACnetDeviceObjectName
            'BACnet Device Identifer Device ID 
            lblCfg_bacDevId.Text = BACnetDeviceId
            'MAC Adress 
            lblCfg_macAddr.Text = macAddress

            'AVC5000 Secondary Volume Units
            Select Case AVC5_BacNetVolUnits
                ' Codes 0 to 5 map to six flow units, and other codes keep the previous text.
                ' lblAfVolUnits later copies this label's text, so this block must run first.
                Case 0
                    lblCfg_flUnits1.Text = "CFM"
                Case 1
                    lblCfg_flUnits1.Text = "CMS"
                Case 2
                    lblCfg_flUnits1.Text = "CMM"
                Case 3
                    lblCfg_flUnits1.Text = "CMH"
                Case 4
                    lblCfg_flUnits1.Text = "LPS"
                Case 5
                    lblCfg_flUnits1.Text = "LPM"
            End Select

            '*** This is the Information Tab ***

            lblInfo_eSn.Text = ElecSerialNumber
        ' Identity and version values are copied as they are.
        lblInfo_Mfgdate.Text = DevMfrDate
        lblInfo_TagName.Text = DevTagString
        lblInfo_ModelNumber.Text = DevModelString
        lblInfo_FlashWriteCounter.Text = FlashCount
        '1/6/2014: revision for AVC2000
        lblInfo_FWRevision.Text = TransmitterVersion
        lblInfo_display_version.Text = DisplayVersion

        ' Each flag becomes "Yes" when nonzero and "No" when zero.
        lblInfo_sysInfo1BACnetBoardState.Text = BoardInstalled(BACnetBoardStatus)
        lblInfo_sysInfo1UsbSwitchState.Text = BoardInstalled(UsbPowerStatus)
        lblInfo_sysInfo1DaughterBoardState.Text = BoardInstalled(AccunetBoardStatus)
        lblInfo_sysInfo1AcPowerState.Text = BoardInstalled(AcPowerStatus)
        lblInfo_sysInfo1DisplayConnected.Text = BoardInstalled(DisplayStatus)

        ' For the two smaller device types, the display, BACnet board, daughter board, AC power
        ' and display-connection rows are hidden. The USB switch row stays visible for every type.
        If DeviceType = "AVC2000" Or DeviceType = "AVC4000" Then
            Label20.Visible = False
            lblInfo_display_version.Visible = False
            Label15.Visible = False
            lblInfo_sysInfo1BACnetBoardState.Visible = False
            Label13.Visible = False
            lblInfo_sysInfo1DaughterBoardState.Visible = False
            Label12.Visible = False
            lblInfo_sysInfo1AcPowerState.Visible = False
            Label11.Visible = False
            lblInfo_sysInfo1DisplayConnected.Visible = False
        Else
            Label20.Visible = True
            lblInfo_display_version.Visible = True
            Label15.Visible = True
            lblInfo_sysInfo1BACnetBoardState.Visible = True
            Label13.Visible = True
            lblInfo_sysInfo1DaughterBoardState.Visible = True
            Label12.Visible = True
            lblInfo_sysInfo1AcPowerState.Visible = True
            Label11.Visible = True
            lblInfo_sysInfo1DisplayConnected.Visible = True
        End If


            '*** This is the Commission Tab ***

            lblCommisheSn.Text = ElecSerialNumber
            lblCommishTagName.Text = DevTagString
            lblCommishModelNumber.Text = DevModelString

            ' Here the multiply happens before Val, so adjCfm0 itself is converted to a number
            ' first. "0.9" gives "90 %", the same as the setpoints tab, but text that is not a
            ' number fails here, where Val on that tab would give 0.
            lblCommishAdjVol1.Text = Format(Val(adjCfm0 * 100), "#0") & " %"

            If ActiveChannels > 2 Then
                ' With more than two active channels, the two channel-pair maxima are added before
                ' conversion. For example, 400 + 350 gives "750 ", which is then converted.
                ' Otherwise only channel 1-2 counts.
                lblCommishMaxCfm.Text = ConvertCfmToUiUnits(Format(Val(maxCfm1_2) + Val(maxCfm3_4), "#0 ")) & " " & UiUnitsText
            Else
            lblCommishMaxCfm.Text = ConvertCfmToUiUnits(Format(Val(maxCfm1_2), "#0 ")) & " " & UiUnitsText
        End If

            'AO-1 Config
            lblCommishaoCfg1.Text = AVC5_AoCfg1Units
            ' The mode code is turned into text, the units are shown as stored, and full scale is
            ' rounded to a whole number.
            lblCommishaoDataSource1.Text = AoCfgModeConverter(AVC5_AoCfg1Mode)
            lblCommishaoScale1_FullScaleOutput.Text = Format(Val(AVC5_aoScale1FullScaleOutput), "#0")

            'AO-2 Config
            lblCommishaoCfg2.Text = AVC5_AoCfg2Units
            lblCommishaoDataSource2.Text = AoCfgModeConverter(AVC5_AoCfg2Mode)
            lblCommishaoScale2_FullScaleOutput.Text = Format(Val(AVC5_aoScale2FullScaleOutput), "#0")

            '1/6/2014
            If (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                ' The AO-2 rows are hidden for AVC4000/AVC2000 and shown for all other types.
                Label150.Visible = False
                lblCommishaoCfg2.Visible = False
                Label115.Visible = False
                lblCommishaoDataSource2.Visible = False
                Label107.Visible = False
                lblCommishaoScale2_FullScaleOutput.Visible = False
            Else
                Label150.Visible = True
                lblCommishaoCfg2.Visible = True
                Label115.Visible = True
                lblCommishaoDataSource2.Visible = True
                Label107.Visible = True
                lblCommishaoScale2_FullScaleOutput.Visible = True
            End If

            'From 05: Channels 1-2 'Commission Tab'
            lblCommishfpmCalLoHz.Text = CfmCal0Ch1_2LowHz
            ' These show the same calibration variables as the calibration tab, assigned directly
            ' to the labels.
            lblCommishfpmCalLoFpm.Text = CfmCal0Ch1_2LowCfm
            lblCommishfpmCalhighHz.Text = CfmCal0Ch1_2HighHz
            lblCommishfpmCalHighFpm.Text = CfmCal0Ch1_2HighCfm

            'Find out if Bacnet is enabled or disabled
            '1/6/2014
            'Display the bacnet status & bacnet resonsiveness
            If BACnetBoardStatus = 1 Or (DeviceType = "AVC4000" Or DeviceType = "AVC2000") Then
                ' Same BACnet rule as the configuration tab, with a shorter not-installed text.
                lblCommishbacBaud.Text = BACnetSpeed
                lblCommishBACnet.Text = "BACnet"
            Else
                lblCommishbacBaud.Text = "BACnet Hardware Not Installed"
                lblCommishBACnet.Text = "BACnet - Hardware Not Installed"

            End If
            'Cfg BACnet Device Object Description
            lblCommishbacdeviceobjectDescription.Text = BACnetDeviceObjectDescription
            'Cfg BACnet Device Object Name 
            lblCommishbacDeviceobjectName.Text = BACnetDeviceObjectName
            '1/6/2014
            'BACnet Device Identifier
            lblCommishbacDevId.Text = BACnetDeviceId
            '1/6/2014
            'MAC Address
            lblCommishmacAddr.Text = macAddress


            ' Deviation alarm threshold and delays are shown as stored.
            lblStptDeviation.Text = AVC5_devAlrmUpperThreshold
            lblStptDeviationInDelay.Text = AVC5_devAlrmIndelay
            lblStptDeviationOutDelay.Text = AVC5_devAlrmOutDelay

        ' Only a value above zero counts as enabled, so zero and negative values show "Disabled".
        If AVC5_devAlrmEnabled > 0 Then
            lblStptDeviationAlarmState.Text = "Enabled"
        Else
            lblStptDeviationAlarmState.Text = "Disabled"
        End If

            ' Only the flow thresholds go through unit conversion; the two delays are shown as
            ' stored.
            lblHighFlowAlarm.Text = ConvertCfmToUiUnits(AVC5_cfmAlrmUpperThreshold)
            lblLowFlowAlarm.Text = ConvertCfmToUiUnits(AVC5_cfmAlrmLowerthreshold)
            lblFlowAlarmInDelay.Text = AVC5_cfmAlrmIndelay
            lblFlowAlarmOutDelay.Text = AVC5_cfmAlrmOutDelay

        ' Same rule as the deviation alarm: above zero is enabled.
        If AVC5_cfmAlrmEnabled > 0 Then
            lblFlowAlarmState.Text = "Enabled"
        Else
            lblFlowAlarmState.Text = "Disabled"
        End If

            ' All three buttons are set explicitly so exactly one ends up checked for codes 0 to
            ' 2. Any other code leaves the buttons as they were.
            Select Case AVC5_avSet1_Mode
                Case 0
                    rbAnalogInput.Checked = True
                    rbDryContactInput.Checked = False
                    rbBacnetInput.Checked = False
                Case 1
                    rbAnalogInput.Checked = False
                    rbDryContactInput.Checked = True
                    rbBacnetInput.Checked = False
                Case 2
                    rbAnalogInput.Checked = False
                    rbDryContactInput.Checked = False
                    rbBacnetInput.Checked = True
            End Select

            ' Codes 1 to 6 name the signal type. Code 0 or any other value leaves the label
            ' unchanged.
            Select Case AVC5_aiScale1_Type
                Case 1
                    lblAISignalType.Text = "Voltage"
                Case 2
                    lblAISignalType.Text = "Current"
                Case 3
                    lblAISignalType.Text = "Resitive"
                Case 4
                    lblAISignalType.Text = "Thermistor"
                Case 5
                    lblAISignalType.Text = "Raw"
                Case 6
                    lblAISignalType.Text = "High Resistive"
            End Select


            ' Input limits are shown with two decimals, so 10 shows as "10.00". The airflow and
            ' setpoint limits are rounded to whole numbers before conversion.
            lblAIInMin.Text = Format(Val(AVC5_aiScale1_SecondaryCal1x), "#0.00")
            lblAIInMax.Text = Format(Val(AVC5_aiScale1_SecondaryCal2x), "#0.00")
            lblAIInAfVolMin.Text = ConvertCfmToUiUnits(Format(Val(AVC5_aiScale1_SecondaryCal1y), "#0"))
            lblAIInAfMax.Text = ConvertCfmToUiUnits(Format(Val(AVC5_aiScale1_SecondaryCal2y), "#0"))
            lblAIInAfSetpointMin.Text = ConvertCfmToUiUnits(Format(Val(AVC5_aiScale1_MinInput), "#0"))
            lblAIInAfSetpointMax.Text = ConvertCfmToUiUnits(Format(Val(AVC5_aiScale1_MaxInput), "#0"))

            ' The dry contact states map to cavSet1, cavSet3, cavSet2 and cavSet4 in that order,
            ' not in numeric order, so keep the pairing when editing.
            lblDiOpenOpen.Text = ConvertCfmToUiUnits(Format(Val(AVC5_cavSet1), "#0"))
            lblDiOpenClosed.Text = ConvertCfmToUiUnits(Format(Val(AVC5_cavSet3), "#0"))
            lblDiClosedOpen.Text = ConvertCfmToUiUnits(Format(Val(AVC5_cavSet2), "#0"))
            lblDiClosedClosed.Text = ConvertCfmToUiUnits(Format(Val(AVC5_cavSet4), "#0"))

            lblMacAddress.Text = macAddress
            lblDataRate.Text = BACnetSpeed
            ' Takes the unit text set from AVC5_BacNetVolUnits above and depends on that block
            ' having run.
            lblAfVolUnits.Text = lblCfg_flUnits1.Text
            lblBacnetDefaultSetpoint.Text = AVC5_flSafeSet_bacNETDefaultStpt
            lblInstanceNumber.Text = BACnetDeviceId
            lblPrioLevel.Text = AVC5_flPid_BacPrioLvl
            lblBACnetPassword.Text = CpuPassword


            lblAo1SignalSource.Text = AoCfgModeConverter(AVC5_AoCfg1Mode)
            lblAo1SignalType.Text = AVC5_AoCfg1Units
            ' The filter is shown as one minus the stored coefficient, as a percentage. For
            ' example, 0.25 shows as "75%". AO-2 below reads the same filter variables.
            lblAo1AirflowVolumeFilter.Text = Format(Val((1 - AVC5_AoCfmFilter) * 100), "#0") & "%"
            lblAo1FaceVelocityFilter.Text = Format(Val((1 - AVC5_AOFvFilter) * 100), "#0") & "%"
            ' The full-scale output gets the unit text added without going through
            ' ConvertCfmToUiUnits.
            lblAo1FSOutput.Text = Format(Val(AVC5_aoScale1FullScaleOutput), "#0") & " " & UiUnitsText

            lblAo2SignalSource.Text = AoCfgModeConverter(AVC5_AoCfg2Mode)
            lblAo2SignalType.Text = AVC5_AoCfg2Units
            lblAo2AirflowVolumeFilter.Text = Format(Val((1 - AVC5_AoCfmFilter) * 100), "#0") & "%"
            lblAo2FaceVelocityFilter.Text = Format(Val((1 - AVC5_AOFvFilter) * 100), "#0") & "%"
            lblAo2FSOutput.Text = Format(Val(AVC5_aoScale2FullScaleOutput), "#0") & " " & UiUnitsText

        End Sub

    ''' <summary>
    ''' Returns "Enabled" only when the value compares equal to "1". Anything else, including empty
    ''' input, gives "Disabled".
    ''' </summary>
    Public Function TestIfEnabled(ByVal TestString) As String
        If TestString = "1" Then
            TestIfEnabled = "Enabled"
        Else
            TestIfEnabled = "Disabled"
        End If
    End Function

    ''' <summary>
    ''' Any nonzero status gives "Yes" and zero gives "No".
    ''' </summary>
    Public Function BoardInstalled(ByVal status) As String
        If status <> 0 Then
            BoardInstalled = "Yes"
        Else
            BoardInstalled = "No"
        End If
    End Function

#Region "PrintRoutines"

    Private Sub CurrentTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentTabToolStripMenuItem.Click
        ' PrintAllTabs must be set before PrintTab runs, because PrintTab reads it to choose
        ' between the current tab and all tabs.
        PrintAllTabs = False
        PrintTab()
    End Sub

    Private Sub AllTabsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AllTabsToolStripMenuItem.Click
        ' Same path as the current-tab item, with the flag set to print every tab.
        PrintAllTabs = True
        PrintTab()
    End Sub

#End Region

End Class
