' Writes the AVC viewer's current configuration to a text file as one "key=value" record per line.
' The values come from the text boxes on frmAVCViewer, plus one module-level value,
' AVC6_FhDisplayMode. Each record is built in a shared string buffer, stripped of carriage returns
' and line feeds, and handed to PrintSaveLine on file number 1. The file is opened and closed
' here, so the records appear in exactly the order the statements run. Any reader that goes by
' position depends on that order and on the field order inside each record. On any exception, file
' 1 is passed to CloseAfterFailedWrite and the error propagates to the caller.
Imports TorvaTia.AVCVariables
Imports TorvaTia.GlobalFunctions

Partial Module SaveAndLoadFunctions

    ''' <summary>
    ''' Takes the output path from frmAVCViewer.SaveFileDialog1.FileName, so the caller must set
    ''' that path before calling. Nothing is returned; success means every record was written and
    ''' the file closed. Fields are joined with commas and no quoting or escaping. An empty text box
    ''' therefore yields an empty field between two commas and keeps the later positions intact. A
    ''' value that itself contains a comma adds an extra field for any reader that splits on commas.
    ''' </summary>
    Friend Sub AVCCreateViewerConfigFile()

        ' The open, every write and the close are all inside this block, so a failure at any step,
        ' including the open, goes to the single handler below.
        Try

            ' Output mode creates the file or truncates an existing one, so each save starts
            ' empty. The fixed file number 1 must not already be open elsewhere, because FileOpen
            ' fails on a number that is in use.
            FileSystem.FileOpen(1, frmAVCViewer.SaveFileDialog1.FileName, OpenMode.Output)

            ' One buffer is reused for every record. Each record assigns it afresh rather than
            ' appending, except the two-step "set" records, which append to their own freshly
            ' assigned prefix.
            Dim configString As String
            configString = ""

            ' Every control named with a leading dot is read from the form's default instance, so
            ' the values saved are whatever that instance shows at the moment of the call.
            With frmAVCViewer
                ' The version record has three fields: transmitter version, compile date and
                ' display version. Note the space after "version=", which is written as part of
                ' the text.
                configString = "version= " & .tbAVC6_TransmitterVersion.Text & "," & .tbAVC6_CompileDate.Text & "," & .tbAVC6_DisplayVersion.Text
                ' The chain removes every CR and LF character so a multi-line text box value
                ' cannot split the record across lines. For example, "cpuType=A" & vbCrLf & "B"
                ' becomes "cpuType=AB".
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))
                ' Single-value records such as this one are just the key followed directly by the
                ' box text, with no space after the "=".
                configString = "cpuId=" & .tbAVC6_CpuIdNumber.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))
                configString = "cpuType=" & .tbAVC6_CpuType.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Five fields in this order: tag number, enabled, configured, requests timeout,
                ' reset timeout.
                configString = "bleConfig1=" & .tbAVC6_BTTagNumber.Text & "," & .tbAVC6_bleEnabled.Text & "," _
                        & .tbAVC6_bleConfigured.Text & "," & .tbAVC6_bleRequestsTimeout.Text & "," & .tbAVC6_resetBluetoothTimeout.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Written exactly as typed; no format check is applied to the address text here.
                configString = "macAddr=" & .tbAVC6_macAddress.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "AimAccunetId=" & .tbAVC6_AccuNetId.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Six fields: setpoint value, setpoint text, the two digital-input enable flags,
                ' and then the two digital-input states.
                configString = "BACnetFHSetpoint=" & .tbAVC6_BACnetFHSetpointValue.Text & "," & .tbAVC6_BACnetFHSetpointText.Text & "," _
                        & .tbAVC6_BACnetFHSetpointDi1Enabled.Text & "," & .tbAVC6_BACnetFHSetpointDi2Enabled.Text & "," & .tbAVC6_BACnetFHSetpointDi1State.Text _
                        & "," & .tbAVC6_BACnetFHSetpointDi2State.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Whichever branch runs, the record has the key EnrgConsAlrm followed by seven
                ' fields in the same order: state, enabled, sensor input, presence state, sash
                ' max-open trigger, in delay and out delay.
                If My.Settings.EncryptOutputFile = CheckState.Checked Then
                    configString = "EnrgConsAlrm=" & .tbAVC6_EnrgConsAlrmState.Text & "," & .tbAVC6_EnrgConsAlrmEnabled.Text _
                            & "," & .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text & "," & .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text & "," & .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text _
                            & "," & .tbAVC6_EnrgConsAlrmInDelay.Text & "," & .tbAVC6_EnrgConsAlrmOutDelay.Text
                Else
                    configString = "EnrgConsAlrm=" & .tbAVC6_EnrgConsAlrmState.Text & "," & .tbAVC6_EnrgConsAlrmEnabled.Text _
                    & "," & .tbAVC6_EnrgConsAlrmSensorDigitalInput.Text & "," & .tbAVC6_EnrgConsAlrmPresenceDetectedState.Text & "," & .tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text _
                    & "," & .tbAVC6_EnrgConsAlrmInDelay.Text & "," & .tbAVC6_EnrgConsAlrmOutDelay.Text
                End If
                ' The setting is read again at each of the later checks rather than once, so all
                ' four of those checks see its value at the time they run.
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' The "set" record is built in two steps: the key prefix first, then three values
                ' appended.
                configString = "vavCfg= 0,set,"
                ' With setpoint 100, min 50 and max 500 in the boxes, the record becomes "vavCfg=
                ' 0,set,100,50,500". The space after "=" is kept in every vavCfg record.
                configString = configString & .tbAVC6_vavCfg0Setpoint.Text & "," & .tbAVC6_vavCfg0CfmMinVol.Text & "," & .tbAVC6_vavCfg0CfmMaxVol.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Alarm records for each vavCfg index use the order in delay, out delay, lower
                ' limit, upper limit, enable. The top-level cfmAlrm and devAlrm records further
                ' down put out delay before in delay.
                configString = "vavCfg= 0,cfmalrm," & .tbAVC6_vavCfg0CfmAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg0CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0CfmAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg0CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0CfmAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Same five-field layout as the cfmalrm record, tagged cfmdev.
                configString = "vavCfg= 0,cfmdev," & .tbAVC6_vavCfg0CfmDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0CfmDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))


                ' Same five-field layout, tagged fvalrm.
                configString = "vavCfg= 0,fvalrm," & .tbAVC6_vavCfg0FvAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg0FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0FvAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg0FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0FvAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Same five-field layout, tagged fvdev.
                configString = "vavCfg= 0,fvdev," & .tbAVC6_vavCfg0FvDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg0FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0FvDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' The sash alarm record carries a sixth field, the relay-inverted box, which none
                ' of the other per-index alarm records have.
                configString = "vavCfg= 0,sashalrm," & .tbAVC6_vavCfg0SashPositionAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg0SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg0RelayInverted.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Indexes 1, 2 and 3 repeat the index-0 group exactly: set, cfmalrm, cfmdev,
                ' fvalrm, fvdev, sashalrm. That gives six vavCfg records per index and 24 in all.
                ' Adding a field means changing all four copies in step.
                configString = "vavCfg= 1,set,"
                configString = configString & .tbAVC6_vavCfg1Setpoint.Text & "," & .tbAVC6_vavCfg1CfmMinVol.Text & "," & .tbAVC6_vavCfg1CfmMaxVol.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 1,cfmalrm," & .tbAVC6_vavCfg1CfmAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg1CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1CfmAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg1CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1CfmAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 1,cfmdev," & .tbAVC6_vavCfg1CfmDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1CfmDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 1,fvalrm," & .tbAVC6_vavCfg1FvAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg1FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1FvAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg1FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1FvAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 1,fvdev," & .tbAVC6_vavCfg1FvDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg1FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1FvDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 1,sashalrm," & .tbAVC6_vavCfg1SashPositionAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg1SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg1RelayInverted.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 2 group, same six records as index 0, reading the vavCfg2 boxes.
                configString = "vavCfg= 2,set,"
                configString = configString & .tbAVC6_vavCfg2Setpoint.Text & "," & .tbAVC6_vavCfg2CfmMinVol.Text & "," & .tbAVC6_vavCfg2CfmMaxVol.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 2,cfmalrm," & .tbAVC6_vavCfg2CfmAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg2CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2CfmAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg2CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2CfmAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 2,cfmdev," & .tbAVC6_vavCfg2CfmDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2CfmDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 2,fvalrm," & .tbAVC6_vavCfg2FvAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg2FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2FvAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg2FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2FvAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 2,fvdev," & .tbAVC6_vavCfg2FvDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg2FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2FvDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 2,sashalrm," & .tbAVC6_vavCfg2SashPositionAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg2SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg2RelayInverted.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 3 group, the last of the vavCfg records, reading the vavCfg3 boxes.
                configString = "vavCfg= 3,set,"
                configString = configString & .tbAVC6_vavCfg3Setpoint.Text & "," & .tbAVC6_vavCfg3CfmMinVol.Text & "," & .tbAVC6_vavCfg3CfmMaxVol.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 3,cfmalrm," & .tbAVC6_vavCfg3CfmAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg3CfmAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3CfmAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg3CfmAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3CfmAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 3,cfmdev," & .tbAVC6_vavCfg3CfmDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3CfmDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 3,fvalrm," & .tbAVC6_vavCfg3FvAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg3FvAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3FvAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg3FvAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3FvAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 3,fvdev," & .tbAVC6_vavCfg3FvDevAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg3FvDevAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3FvDevAlarmEnable.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vavCfg= 3,sashalrm," & .tbAVC6_vavCfg3SashPositionAlarmInDelay.Text _
                            & "," & .tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text & "," & .tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text _
                            & "," & .tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text & "," & .tbAVC6_vavCfg3SashPositionAlarmEnable.Text & "," & .tbAVC6_vavCfg3RelayInverted.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' aoCfg is numbered 1 to 4, unlike vavCfg, which runs from 0. Each record holds
                ' units, mode and user setting for the matching box set.
                configString = "aoCfg=1," & .tbAVC6_AoCfg1Units.Text & "," & .tbAVC6_AoCfg1Mode.Text & "," & .tbAVC6_AoCfg1UserSetting.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "aoCfg=2," & .tbAVC6_AoCfg2Units.Text & "," & .tbAVC6_AoCfg2Mode.Text & "," & .tbAVC6_AoCfg2UserSetting.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "aoCfg=3," & .tbAVC6_AoCfg3Units.Text & "," & .tbAVC6_AoCfg3Mode.Text & "," & .tbAVC6_AoCfg3UserSetting.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "aoCfg=4," & .tbAVC6_AoCfg4Units.Text & "," & .tbAVC6_AoCfg4Mode.Text & "," & .tbAVC6_AoCfg4UserSetting.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' cfmCal index 0 takes the channel 1/2 boxes and index 1 takes the channel 3/4
                ' boxes. Each holds a low point then a high point, each as a Hz value followed by
                ' a cfm value.
                configString = "cfmCal=0," & .tbAVC6_CfmCal0Ch1_2LowHz.Text & "," & .tbAVC6_CfmCal0Ch1_2LowCfm.Text _
                        & "," & .tbAVC6_CfmCal0Ch1_2HighHz.Text & "," & .tbAVC6_CfmCal0Ch1_2HighCfm.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "cfmCal=1," & .tbAVC6_CfmCal1Ch3_4LowHz.Text & "," & .tbAVC6_CfmCal1Ch3_4LowCfm.Text _
                        & "," & .tbAVC6_CfmCal1Ch3_4HighHz.Text & "," & .tbAVC6_CfmCal1Ch3_4HighCfm.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Active channel setting, written as a single value.
                configString = "actCh=" & .tbAVC6_ActiveChannels.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Four fields: the two cutoff ratios (channels 1/2, then 3/4) followed by the two
                ' minimum frequencies in the same channel order.
                configString = "fCut=" & .tbAVC6_Hi_LoCutoffRatio1_2.Text & "," & .tbAVC6_Hi_LoCutoffRatio3_4.Text _
                        & "," & .tbAVC6_MinFreq1_2.Text & "," & .tbAVC6_MinFreq3_4.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Duct area is written as typed, with no unit conversion, unlike the sashDef
                ' dimensions below.
                configString = "fArea=" & .tbAVC6_DuctArea.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "flFact=" & .tbAVC6_flFactor.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' The last field is the module-level AVC6_FhDisplayMode rather than a text box.
                ' The & operator converts it to its string form before the same line-break
                ' stripping.
                configString = "flUnits=" & .tbAVC6_BacNetVolUnits.Text & "," & .tbAVC6_BacNetVelUnits.Text & "," & .tbAVC6_DisplayVolUnits.Text & "," & .tbAVC6_DisplayVelUnits.Text _
                        & "," & AVC6_FhDisplayMode
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                'Enable not saved, 
                configString = "flPid=" & .tbAVC6_flPid_P.Text & "," & .tbAVC6_flPid_I.Text & "," & .tbAVC6_flPid_D.Text & "," & .tbAVC6_flPid_Action.Text _
                        & "," & .tbAVC6_flPid_DeadBand.Text & "," & .tbAVC6_flPid_BacPrioLvl.Text & "," & .tbAVC6_flPid_MinFlow.Text
                ' Seven fields: P, I, D, action, dead band, BACnet priority level, minimum flow.
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Four on-values; the matching lfecOff record that follows keeps the same 1-to-4
                ' order, so the two records line up by position.
                configString = "lfecOn=" & .tbAVC6_lfecOn1.Text & "," & .tbAVC6_lfecOn2.Text & "," & .tbAVC6_lfecOn3.Text & "," & .tbAVC6_lfecOn4.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "lfecOff=" & .tbAVC6_lfecOff1.Text & "," & .tbAVC6_lfecOff2.Text & "," & .tbAVC6_lfecOff3.Text & "," & .tbAVC6_lfecOff4.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Two values, for index 0 and index 1.
                configString = "adjCfm=" & .tbAVC6_adjCfm0.Text & "," & .tbAVC6_adjCfm1.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' As with EnrgConsAlrm, both branches produce "cavSet=" followed by the four set
                ' values in order 1 to 4.
                If My.Settings.EncryptOutputFile = CheckState.Checked Then
                    configString = "cavSet=" & .tbAVC6_cavSet1.Text & "," & .tbAVC6_cavSet2.Text & "," & .tbAVC6_cavSet3.Text & "," & .tbAVC6_cavSet4.Text
                Else
                    configString = "cavSet=" & .tbAVC6_cavSet1.Text & "," & .tbAVC6_cavSet2.Text & "," & .tbAVC6_cavSet3.Text & "," & .tbAVC6_cavSet4.Text
                End If
                ' The replacement order differs from the other records, but the result is the
                ' same: every CR and LF is removed.
                PrintSaveLine(1, configString.Replace(vbCrLf, "").Replace(vbCr, "").Replace(vbLf, ""))

                ' Three fields: mode, minimum sash percent, volume control setpoint.
                configString = "avSet=" & .tbAVC6_avSet1_Mode.Text & "," & .tbAVC6_avSet2_oosMinSashPercent.Text & "," & .tbAVC6_avSet3_oosVolCtrlStpt.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Each aiScale record is the index followed by 17 fields. These are full-scale
                ' input and Vref, then the two primary calibration points as x,y pairs, then type
                ' and its four parameters, then the two secondary calibration points, then minimum
                ' and maximum input.
                configString = "aiScale=1," & .tbAVC6_aiScale1_FullScaleInput.Text & "," & .tbAVC6_aiScale1_Vref.Text _
                            & "," & .tbAVC6_aiScale1_PrimaryCal1x.Text _
                            & "," & .tbAVC6_aiScale1_PrimaryCal1y.Text _
                            & "," & .tbAVC6_aiScale1_PrimaryCal2x.Text _
                            & "," & .tbAVC6_aiScale1_PrimaryCal2y.Text _
                            & "," & .tbAVC6_aiScale1_Type.Text _
                            & "," & .tbAVC6_aiScale1_TypeP1.Text _
                            & "," & .tbAVC6_aiScale1_TypeP2.Text _
                            & "," & .tbAVC6_aiScale1_TypeP3.Text _
                            & "," & .tbAVC6_aiScale1_TypeP4.Text _
                            & "," & .tbAVC6_aiScale1_SecondaryCal1x.Text _
                            & "," & .tbAVC6_aiScale1_SecondaryCal1y.Text _
                            & "," & .tbAVC6_aiScale1_SecondaryCal2x.Text _
                            & "," & .tbAVC6_aiScale1_SecondaryCal2y.Text _
                            & "," & .tbAVC6_aiScale1_MinInput.Text _
                            & "," & .tbAVC6_aiScale1_MaxInput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 2, same 17-field layout as index 1.
                configString = "aiScale=2," & .tbAVC6_aiScale2_FullScaleInput.Text & "," & .tbAVC6_aiScale2_Vref.Text _
                            & "," & .tbAVC6_aiScale2_PrimaryCal1x.Text _
                            & "," & .tbAVC6_aiScale2_PrimaryCal1y.Text _
                            & "," & .tbAVC6_aiScale2_PrimaryCal2x.Text _
                            & "," & .tbAVC6_aiScale2_PrimaryCal2y.Text _
                            & "," & .tbAVC6_aiScale2_Type.Text _
                            & "," & .tbAVC6_aiScale2_TypeP1.Text _
                            & "," & .tbAVC6_aiScale2_TypeP2.Text _
                            & "," & .tbAVC6_aiScale2_TypeP3.Text _
                            & "," & .tbAVC6_aiScale2_TypeP4.Text _
                            & "," & .tbAVC6_aiScale2_SecondaryCal1x.Text _
                            & "," & .tbAVC6_aiScale2_SecondaryCal1y.Text _
                            & "," & .tbAVC6_aiScale2_SecondaryCal2x.Text _
                            & "," & .tbAVC6_aiScale2_SecondaryCal2y.Text _
                            & "," & .tbAVC6_aiScale2_MinInput.Text _
                            & "," & .tbAVC6_aiScale2_MaxInput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 3, same 17-field layout.
                configString = "aiScale=3," & .tbAVC6_aiScale3_FullScaleInput.Text & "," & .tbAVC6_aiScale3_Vref.Text _
                            & "," & .tbAVC6_aiScale3_PrimaryCal1x.Text _
                            & "," & .tbAVC6_aiScale3_PrimaryCal1y.Text _
                            & "," & .tbAVC6_aiScale3_PrimaryCal2x.Text _
                            & "," & .tbAVC6_aiScale3_PrimaryCal2y.Text _
                            & "," & .tbAVC6_aiScale3_Type.Text _
                            & "," & .tbAVC6_aiScale3_TypeP1.Text _
                            & "," & .tbAVC6_aiScale3_TypeP2.Text _
                            & "," & .tbAVC6_aiScale3_TypeP3.Text _
                            & "," & .tbAVC6_aiScale3_TypeP4.Text _
                            & "," & .tbAVC6_aiScale3_SecondaryCal1x.Text _
                            & "," & .tbAVC6_aiScale3_SecondaryCal1y.Text _
                            & "," & .tbAVC6_aiScale3_SecondaryCal2x.Text _
                            & "," & .tbAVC6_aiScale3_SecondaryCal2y.Text _
                            & "," & .tbAVC6_aiScale3_MinInput.Text _
                            & "," & .tbAVC6_aiScale3_MaxInput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 4, same 17-field layout and the last aiScale record.
                configString = "aiScale=4," & .tbAVC6_aiScale4_FullScaleInput.Text & "," & .tbAVC6_aiScale4_Vref.Text _
                            & "," & .tbAVC6_aiScale4_PrimaryCal1x.Text _
                            & "," & .tbAVC6_aiScale4_PrimaryCal1y.Text _
                            & "," & .tbAVC6_aiScale4_PrimaryCal2x.Text _
                            & "," & .tbAVC6_aiScale4_PrimaryCal2y.Text _
                            & "," & .tbAVC6_aiScale4_Type.Text _
                            & "," & .tbAVC6_aiScale4_TypeP1.Text _
                            & "," & .tbAVC6_aiScale4_TypeP2.Text _
                            & "," & .tbAVC6_aiScale4_TypeP3.Text _
                            & "," & .tbAVC6_aiScale4_TypeP4.Text _
                            & "," & .tbAVC6_aiScale4_SecondaryCal1x.Text _
                            & "," & .tbAVC6_aiScale4_SecondaryCal1y.Text _
                            & "," & .tbAVC6_aiScale4_SecondaryCal2x.Text _
                            & "," & .tbAVC6_aiScale4_SecondaryCal2y.Text _
                            & "," & .tbAVC6_aiScale4_MinInput.Text _
                            & "," & .tbAVC6_aiScale4_MaxInput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Each aoScale record is the index followed by seven fields: full-scale output,
                ' two calibration points as x,y pairs, then minimum and maximum output.
                configString = "aoScale=1," & .tbAVC6_aoScale1FullScaleOutput.Text _
                            & "," & .tbAVC6_aoScale1Cal1x.Text _
                            & "," & .tbAVC6_aoScale1Cal1y.Text _
                            & "," & .tbAVC6_aoScale1Cal2x.Text _
                            & "," & .tbAVC6_aoScale1Cal2y.Text _
                            & "," & .tbAVC6_aoScale1MinOutput.Text _
                            & "," & .tbAVC6_aoScale1MaxOutput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 2, same seven-field layout.
                configString = "aoScale=2," & .tbAVC6_aoScale2FullScaleOutput.Text _
                            & "," & .tbAVC6_aoScale2Cal1x.Text _
                            & "," & .tbAVC6_aoScale2Cal1y.Text _
                            & "," & .tbAVC6_aoScale2Cal2x.Text _
                            & "," & .tbAVC6_aoScale2Cal2y.Text _
                            & "," & .tbAVC6_aoScale2MinOutput.Text _
                            & "," & .tbAVC6_aoScale2MaxOutput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 3, same seven-field layout.
                configString = "aoScale=3," & .tbAVC6_aoScale3FullScaleOutput.Text _
                            & "," & .tbAVC6_aoScale3Cal1x.Text _
                            & "," & .tbAVC6_aoScale3Cal1y.Text _
                            & "," & .tbAVC6_aoScale3Cal2x.Text _
                            & "," & .tbAVC6_aoScale3Cal2y.Text _
                            & "," & .tbAVC6_aoScale3MinOutput.Text _
                            & "," & .tbAVC6_aoScale3MaxOutput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Index 4, same seven-field layout.
                configString = "aoScale=4," & .tbAVC6_aoScale4FullScaleOutput.Text _
                            & "," & .tbAVC6_aoScale4Cal1x.Text _
                            & "," & .tbAVC6_aoScale4Cal1y.Text _
                            & "," & .tbAVC6_aoScale4Cal2x.Text _
                            & "," & .tbAVC6_aoScale4Cal2y.Text _
                            & "," & .tbAVC6_aoScale4MinOutput.Text _
                            & "," & .tbAVC6_aoScale4MaxOutput.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Single-field record holding the default BACnet setpoint box.
                configString = "flSafeSet=" & .tbAVC6_flSafeSet_bacNETDefaultStpt.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Two fields: the channel 1/2 maximum, then the channel 3/4 maximum.
                configString = "maxCfm=" & .tbAVC6_maxCfm1_2.Text & "," & .tbAVC6_maxCfm3_4.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Four fields: low limit, high limit, deviation fault percent, fault in-delay.
                configString = "actLimit=" & .tbAVC6_actLimit_lo.Text & "," & .tbAVC6_actLimit_hi.Text _
                        & "," & .tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text _
                        & "," & .tbAVC6_actLimit_ActuatorFaultInDelay.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Two fields: override enabled, then override position.
                configString = "actOvr=" & .tbAVC6_actOvr_Enabled.Text & "," & .tbAVC6_actOvr_Position.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Seven fields: out delay, in delay, lower threshold, upper threshold, polarity,
                ' enabled and status. Note that out delay comes first here.
                configString = "cfmAlrm=" & .tbAVC6_cfmAlrmOutDelay.Text & "," & .tbAVC6_cfmAlrmInDelay.Text & "," & .tbAVC6_cfmAlrmLowerThreshold.Text _
                    & "," & .tbAVC6_cfmAlrmUpperThreshold.Text & "," & .tbAVC6_cfmAlrmPolarity.Text & "," & .tbAVC6_cfmAlrmEnabled.Text _
                    & "," & .tbAVC6_cfmAlrmStatus.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Same seven-field order as cfmAlrm, read from the devAlrm boxes.
                configString = "devAlrm=" & .tbAVC6_devAlrmOutDelay.Text & "," & .tbAVC6_devAlrmInDelay.Text & "," & .tbAVC6_devAlrmLowerThreshold.Text _
                    & "," & .tbAVC6_devAlrmUpperThreshold.Text & "," & .tbAVC6_devAlrmPolarity.Text & "," & .tbAVC6_devAlrmEnabled.Text _
                    & "," & .tbAVC6_devAlrmStatus.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Single bias value.
                configString = "cfmBiasSet=" & .tbAVC6_cfmBiasSetValue.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Like vavCfg, these keep a space after "=", so the text is "vlvId= 1," followed
                ' by the box value.
                configString = "vlvId= 1," & .tbAVC6_vlvId1.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "vlvId= 2," & .tbAVC6_vlvId2.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' cavSetName indexes run from 0 while the boxes are numbered from 1, so index 0
                ' takes cavSetName1 and index 3 takes cavSetName4.
                configString = "cavSetName=0," & .tbAVC6_cavSetName1.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "cavSetName=1," & .tbAVC6_cavSetName2.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "cavSetName=2," & .tbAVC6_cavSetName3.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "cavSetName=3," & .tbAVC6_cavSetName4.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' The tag, model and manufacture-date records are free text written as typed. Only
                ' line breaks are removed; commas are not.
                configString = "tagString=" & .tbAVC6_DevTagString.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "modelString=" & .tbAVC6_DevModelString.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "mfrDate=" & .tbAVC6_DevMfrDate.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Six fields: the channel 1/2 disable and enable cutoffs, then the channel 3/4
                ' pair, then the Hz and valve-percent values for the one-side-flow condition.
                configString = "lfecCut=" & .tbAVC6_LFECCutDisable_1_2.Text & "," & .tbAVC6_LFECCutEnable_1_2.Text _
                    & "," & .tbAVC6_LFECCutDisable_3_4.Text & "," & .tbAVC6_LFECCutEnable_3_4.Text _
                    & "," & .tbAVC6_HzToDisableLFEC1SideFlow.Text & "," & .tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Two fields: the filter maximum, then the value at that maximum.
                configString = "ftune=" & .tbAVC6_FtuneFilterMax.Text & "," & .tbAVC6_FtunefAtFilterMax.Text.Replace(vbCr, "")
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Speed first, then the device object name and description. Those last two are
                ' free text, so a comma inside either shifts the field count seen by a
                ' comma-splitting reader.
                configString = "bacBaud=" & .tbAVC6_BACnetSpeed.Text & "," & .tbAVC6_BACnetDeviceObjectName.Text & "," & .tbAVC6_BACnetDeviceObjectDescription.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Single value, written as typed.
                configString = "bacDevId=" & .tbAVC6_BACnetDeviceId.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Five fields: low dp, low integral, high dp, high integral, filter.
                configString = "doKiCal=" & .tbAVC6_KiCalLowDp.Text & "," & .tbAVC6_KiCalLowIntegral.Text _
                        & "," & .tbAVC6_KiCalHighDp.Text & "," & .tbAVC6_KiCalHighIntegral.Text _
                        & "," & .tbAVC6_KiCalFilter.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Both branches write "doKpCal=" with the same five-field layout as doKiCal.
                If My.Settings.EncryptOutputFile = CheckState.Checked Then
                    configString = "doKpCal=" & .tbAVC6_KpCalLowDp.Text & "," & .tbAVC6_KpCalLowIntegral.Text _
                            & "," & .tbAVC6_KpCalHighDp.Text & "," & .tbAVC6_KpCalHighIntegral.Text _
                            & "," & .tbAVC6_KpCalFilter.Text
                Else
                    configString = "doKpCal=" & .tbAVC6_KpCalLowDp.Text & "," & .tbAVC6_KpCalLowIntegral.Text _
                            & "," & .tbAVC6_KpCalHighDp.Text & "," & .tbAVC6_KpCalHighIntegral.Text _
                            & "," & .tbAVC6_KpCalFilter.Text
                End If

                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Either branch writes 14 fields. The first six dimensions, whose boxes carry an
                ' "Ft" suffix, go through ConvertToLinearDeviceUnits. The mode, area adjust, fault
                ' enable, four raw open limits and sensor count are written as typed.
                If My.Settings.EncryptOutputFile = CheckState.Checked Then
                    configString = "sashDef=" & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxVertWidthFt.Text) & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxVertHeightFt.Text) _
                            & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefAirFoilSlotHeightFt.Text) & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefBypassSlotHeightFt.Text) _
                            & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxHorzWidthFt.Text) & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxHorzHeightFt.Text) _
                            & "," & .tbAVC6_sashDefSashMode.Text & "," & .tbAVC6_sashDefFvOpenAreaAdjust.Text _
                            & "," & .tbAVC6_sashDefSashSensorFaultEnable.Text _
                            & "," & .tbAVC6_sashDefMaxVertOpenRaw.Text _
                            & "," & .tbAVC6_sashDefMinVertOpenRaw.Text _
                            & "," & .tbAVC6_sashDefMaxHorzOpenRaw.Text _
                            & "," & .tbAVC6_sashDefMinHorzOpenRaw.Text _
                            & "," & .tbAVC6_sashDefVertSashSensors.Text
                Else
                    configString = "sashDef=" & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxVertWidthFt.Text) & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxVertHeightFt.Text) _
                        & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefAirFoilSlotHeightFt.Text) & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefBypassSlotHeightFt.Text) _
                        & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxHorzWidthFt.Text) & "," & ConvertToLinearDeviceUnits(.tbAVC6_sashDefMaxHorzHeightFt.Text) _
                        & "," & .tbAVC6_sashDefSashMode.Text & "," & .tbAVC6_sashDefFvOpenAreaAdjust.Text _
                        & "," & .tbAVC6_sashDefSashSensorFaultEnable.Text _
                        & "," & .tbAVC6_sashDefMaxVertOpenRaw.Text _
                        & "," & .tbAVC6_sashDefMinVertOpenRaw.Text _
                        & "," & .tbAVC6_sashDefMaxHorzOpenRaw.Text _
                        & "," & .tbAVC6_sashDefMinHorzOpenRaw.Text _
                        & "," & .tbAVC6_sashDefVertSashSensors.Text
                End If
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Four fields: how to purge, purge action, purge cfm, purge active.
                configString = "purgeCfg=" & .tbAVC6_purgeCfgHowPurge.Text & "," & .tbAVC6_purgeCfgPurgeAct.Text _
                        & "," & .tbAVC6_purgeCfgPurgeCfm.Text & "," & .tbAVC6_purgeCfgPurgeActive.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' diCfg uses indexes 0 and 1. Each record has four fields: active-to-inactive
                ' delay, inactive-to-active delay, enable, LCD message.
                configString = "diCfg=0," & .tbAVC6_diCfg0ActiveInactiveDelay.Text & "," & .tbAVC6_diCfg0InactiveActiveDelay.Text _
                        & "," & .tbAVC6_diCfg0Enable.Text & "," & .tbAVC6_diCfg0LcdMessage.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "diCfg=1," & .tbAVC6_diCfg1ActiveInactiveDelay.Text & "," & .tbAVC6_diCfg1InactiveActiveDelay.Text _
                        & "," & .tbAVC6_diCfg1Enable.Text & "," & .tbAVC6_diCfg1LcdMessage.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Seven filter values: displayed and AO cfm, displayed and AO face velocity,
                ' displayed and AO open area, and finally the second displayed face-velocity
                ' filter.
                configString = "filtc=" & .tbAVC6_DisplayedCfmFilter.Text & "," & .tbAVC6_AoCfmFilter.Text _
                        & "," & .tbAVC6_DisplayedFvFilter.Text & "," & .tbAVC6_AOFvFilter.Text _
                        & "," & .tbAVC6_DisplayedFaceOpenAreaFilter.Text & "," & .tbAVC6_AoFaceOpenAreaFilter.Text _
                        & "," & .tbAVC6_DisplayedFvSecondFilter.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' Six fields ending with the sash-closed LED colour.
                configString = "doSet=" & .tbAVC6_doSetValue.Text & "," & .tbAVC6_doSetMinVolHighFvDevPercent.Text _
                        & "," & .tbAVC6_doSetMinVolHighFvTimeout.Text & "," & .tbAVC6_doSetReBeepIntervalMins.Text _
                        & "," & .tbAVC6_doSetReBeepExpMins.Text & "," & .tbAVC6_doSetSashClosedLedColor.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' The flash count and electronic serial number are each written as a single value.
                configString = "flshCnt=" & .tbAVC6_FlashCount.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                configString = "eSn=" & .tbAVC6_ElecSerialNumber.Text
                PrintSaveLine(1, configString.Replace(vbCr, "").Replace(vbCrLf, "").Replace(vbLf, ""))

                ' A fixed literal record, always written last on the success path and independent
                ' of any form value.
                PrintSaveLine(1, "flshWrite=1")

            End With

            ' Closing here is reached only after every record was written; the catch handles
            ' closing when a step fails.
            FileSystem.FileClose(1)

        Catch ex As Exception
            ' Any exception is rethrown unchanged, so the caller sees the original error and stack
            ' trace. File number 1 is closed first.
            CloseAfterFailedWrite(1)
            Throw
        End Try

    End Sub

End Module
