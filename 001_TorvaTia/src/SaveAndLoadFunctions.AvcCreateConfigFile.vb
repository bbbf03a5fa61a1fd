' Writes the converter form's current AVC6 settings to a text file at the path held by the form's
' save dialog, one record per line. Each record is a key such as cpuId= or vavCfg= followed by the
' Text of a fixed set of form controls joined with commas. Carriage returns and line feeds are
' stripped from each record before it goes to PrintSaveLine on file number 1. Records go out in a
' fixed order ending with flshWrite=1, and then the file is closed. If anything throws after the
' file is open, CloseAfterFailedWrite releases file number 1 and the exception is rethrown to the
' caller.
Partial Module SaveAndLoadFunctions
    ''' <summary>
    ''' Takes no arguments and reads everything from the frmAVCConverter default instance. The
    ''' target path comes straight from SaveFileDialog1.FileName without any check here, so the
    ''' caller must have set that path (normally by running the dialog) before calling. Nothing is
    ''' returned; success is shown only by the absence of an exception.
    ''' </summary>
    Friend Sub AVCCreateConfigFile()
        ' Tells the Catch whether this routine actually opened file number 1. If FileOpen itself
        ' throws, nothing was opened here and the close in the Catch is skipped.
        Dim fileOpened As Boolean = False
        Try
            ' OpenMode.Output creates the file or truncates an existing one, so each save replaces
            ' the whole previous content rather than appending. The file number 1 is hard-coded
            ' and used by every write below, so no other file may hold that number while this
            ' routine runs; FileOpen throws in that case, and fileOpened stays False.
            FileOpen(1, frmAVCConverter.SaveFileDialog1.FileName, OpenMode.Output)
            ' Set only after FileOpen has returned. From here on, any failure, including one in a
            ' PrintSaveLine call or in the final FileClose, takes the close path in the Catch.
            fileOpened = True
            ' write version number to the config file
            Dim configString As String = ""
            ' Local alias for the form's default instance. It is the same instance whose
            ' SaveFileDialog1 supplied the path above, so every Text value read below comes from
            ' that one form and not from a separately created copy.
            Dim myForm As frmAVCConverter = frmAVCConverter
            ' Three version fields joined with commas, and the key keeps a space after the equals
            ' sign exactly as written. For example, transmitter "2.1", compile date "B7" and
            ' display "1.0" give "version= 2.1,B7,1.0". An empty box still yields its comma, so
            ' field positions are kept: "version= 2.1,,1.0".
            configString = "version= " + myForm.tbAVC6_TransmitterVersion.Text + "," + myForm.tbAVC6_CompileDate.Text + "," + myForm.tbAVC6_DisplayVersion.Text
            ' The Replace chain removes every carriage return and line feed from the joined text,
            ' so a multi-line text box cannot split one record across lines of the file. Removing
            ' Cr first already breaks every CrLf pair, and the final Lf pass removes what remains,
            ' so "a" + CrLf + "b" becomes "ab". The same chain is applied to each record below.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write the cpuId number to the config file
            configString = "cpuId=" + myForm.tbAVC6_CpuIdNumber.Text
            ' A single field written as the text stands. An empty box produces the bare key
            ' "cpuId=".
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write the cpuType to the config file
            configString = "cpuType=" + myForm.tbAVC6_CpuType.Text
            ' Also a single field, with no separator and no formatting beyond the line-break
            ' removal.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            'write the BT info to the config file
            configString = "bleConfig1=" + myForm.tbAVC6_BTTagNumber.Text + "," + myForm.tbAVC6_bleEnabled.Text + "," + myForm.tbAVC6_bleConfigured.Text + "," + myForm.tbAVC6_bleRequestsTimeout.Text + "," + myForm.tbAVC6_resetBluetoothTimeout.Text
            ' Five fields, in the order tag number, enabled, configured, requests timeout, reset
            ' timeout. A comma typed inside any of these boxes is written as it stands, and it
            ' acts as one more field boundary in the line.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' The MAC address text is written without any reformatting, case change or separator
            ' handling; only line breaks are removed.
            configString = "macAddr=" + myForm.tbAVC6_macAddress.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            'write AimAccuNetId to the config file
            configString = "AimAccunetId=" + myForm.tbAVC6_AccuNetId.Text
            ' The key is spelled "AimAccunetId" with a lowercase n, whatever the control is
            ' called. Keys are written exactly as spelled in these string literals, including
            ' case.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            'BACNET FH SETPOINT Config
            configString = "BACnetFHSetpoint=" + myForm.tbAVC6_BACnetFHSetpointValue.Text + "," + myForm.tbAVC6_BACnetFHSetpointText.Text + "," + myForm.tbAVC6_BACnetFHSetpointDi1Enabled.Text + "," + myForm.tbAVC6_BACnetFHSetpointDi2Enabled.Text + "," + myForm.tbAVC6_BACnetFHSetpointDi1State.Text + "," + myForm.tbAVC6_BACnetFHSetpointDi2State.Text
            ' Six BACnet fume-hood setpoint fields: value, text, the two digital-input enabled
            ' flags, then the two digital-input states, each pair in input 1 then input 2 order.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write energy Conservation to the config file
            If My.Settings.EncryptOutputFile = CheckState.Checked Then
                ' Seven fields: state, enabled, sensor digital input, presence detected state, sash
                ' max-open trigger, in delay, out delay.
                configString = "EnrgConsAlrm=" + myForm.tbAVC6_EnrgConsAlrmState.Text + "," + myForm.tbAVC6_EnrgConsAlrmEnabled.Text + "," + myForm.tbAVC6_EnrgConsAlrmSensorDigitalInput.Text + "," + myForm.tbAVC6_EnrgConsAlrmPresenceDetectedState.Text + "," + myForm.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text + "," + myForm.tbAVC6_EnrgConsAlrmInDelay.Text + "," + myForm.tbAVC6_EnrgConsAlrmOutDelay.Text
            Else
                ' Seven fields in the order given in the comment above. Whichever branch runs, the
                ' EnrgConsAlrm key and the field order are the same.
                configString = "EnrgConsAlrm=" + myForm.tbAVC6_EnrgConsAlrmState.Text + "," + myForm.tbAVC6_EnrgConsAlrmEnabled.Text + "," + myForm.tbAVC6_EnrgConsAlrmSensorDigitalInput.Text + "," + myForm.tbAVC6_EnrgConsAlrmPresenceDetectedState.Text + "," + myForm.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text + "," + myForm.tbAVC6_EnrgConsAlrmInDelay.Text + "," + myForm.tbAVC6_EnrgConsAlrmOutDelay.Text
            End If
            ' One write after End If serves both branches, so the EnrgConsAlrm record appears
            ' exactly once in the file whatever the EncryptOutputFile setting is.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav0 setpoint to the config file
            configString = "vavCfg= 0,set,"
            ' Every vav record is the key "vavCfg= " with a space, then a channel index from 0 to
            ' 3, then a subtype tag (set, cfmalrm, cfmdev, fvalrm, fvdev or sashalrm), then its
            ' values. The prefix already ends in a comma, so += appends the values directly. For
            ' example, setpoint 100, min 50 and max 200 give "vavCfg= 0,set,100,50,200".
            configString += myForm.tbAVC6_vavCfg0Setpoint.Text + "," + myForm.tbAVC6_vavCfg0CfmMinVol.Text + "," + myForm.tbAVC6_vavCfg0CfmMaxVol.Text
            ' The set record has three values; every alarm record below for the same channel has
            ' five or six.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav0 cfm alarm to the config file
            configString = "vavCfg= 0,cfmalrm,"
            ' The CFM alarm record uses the five-value layout in delay, out delay, lower limit,
            ' upper limit, enable. The cfmdev, fvalrm and fvdev records below keep this exact
            ' order.
            configString += myForm.tbAVC6_vavCfg0CfmAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg0CfmAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg0CfmAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg0CfmAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg0CfmAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav0 cfm deviation alarm to the config file
            configString = "vavCfg= 0,cfmdev,"
            ' The deviation alarm uses the same five positions as cfmalrm; only the subtype tag
            ' and the source controls differ.
            configString += myForm.tbAVC6_vavCfg0CfmDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg0CfmDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav0 fv alarm to the config file
            configString = "vavCfg= 0,fvalrm,"
            ' The face-velocity alarm, again in the five-value in/out/lower/upper/enable order.
            configString += myForm.tbAVC6_vavCfg0FvAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg0FvAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg0FvAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg0FvAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg0FvAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav0 fv deviation alarm to the config file
            configString = "vavCfg= 0,fvdev,"
            ' The face-velocity deviation alarm, with the same five-value layout.
            configString += myForm.tbAVC6_vavCfg0FvDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg0FvDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg0FvDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav0 sashpos alarm to the config file
            configString = "vavCfg= 0,sashalrm,"
            ' The sashalrm record adds a sixth value, that channel's relay-inverted flag, after
            ' the enable flag. This makes it the only vav record with six values.
            configString += myForm.tbAVC6_vavCfg0SashPositionAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg0SashPositionAlarmEnable.Text + "," + myForm.tbAVC6_vavCfg0RelayInverted.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav1 setpoint to the config file
            configString = "vavCfg= 1,set,"
            ' Channel 1 repeats channel 0's six records with the same tags and field order; only
            ' the controls change. All records for one channel are written before the next channel
            ' starts, in channel order 0 to 3.
            configString += myForm.tbAVC6_vavCfg1Setpoint.Text + "," + myForm.tbAVC6_vavCfg1CfmMinVol.Text + "," + myForm.tbAVC6_vavCfg1CfmMaxVol.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav1 cfm alarm to the config file
            configString = "vavCfg= 1,cfmalrm,"
            ' Channel 1 CFM alarm, five values in the same order as channel 0.
            configString += myForm.tbAVC6_vavCfg1CfmAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg1CfmAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg1CfmAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg1CfmAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg1CfmAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav1 cfm deviation alarm to the config file
            configString = "vavCfg= 1,cfmdev,"
            ' Channel 1 CFM deviation alarm.
            configString += myForm.tbAVC6_vavCfg1CfmDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg1CfmDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav1 fv alarm to the config file
            configString = "vavCfg= 1,fvalrm,"
            ' Channel 1 face-velocity alarm.
            configString += myForm.tbAVC6_vavCfg1FvAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg1FvAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg1FvAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg1FvAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg1FvAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav1 fv deviation alarm to the config file
            configString = "vavCfg= 1,fvdev,"
            ' Channel 1 face-velocity deviation alarm.
            configString += myForm.tbAVC6_vavCfg1FvDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg1FvDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg1FvDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav1 sashpos alarm to the config file
            configString = "vavCfg= 1,sashalrm,"
            ' Channel 1 sash alarm, again with the relay-inverted flag as the sixth value.
            configString += myForm.tbAVC6_vavCfg1SashPositionAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg1SashPositionAlarmEnable.Text + "," + myForm.tbAVC6_vavCfg1RelayInverted.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav2 setpoint to the config file
            configString = "vavCfg= 2,set,"
            ' Channel 2 block, with the same six-record layout as channels 0 and 1.
            configString += myForm.tbAVC6_vavCfg2Setpoint.Text + "," + myForm.tbAVC6_vavCfg2CfmMinVol.Text + "," + myForm.tbAVC6_vavCfg2CfmMaxVol.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav2 cfm alarm to the config file
            configString = "vavCfg= 2,cfmalrm,"
            ' Channel 2 CFM alarm.
            configString += myForm.tbAVC6_vavCfg2CfmAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg2CfmAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg2CfmAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg2CfmAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg2CfmAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav2 cfm deviation alarm to the config file
            configString = "vavCfg= 2,cfmdev,"
            ' Channel 2 CFM deviation alarm.
            configString += myForm.tbAVC6_vavCfg2CfmDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg2CfmDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav2 fv alarm to the config file
            configString = "vavCfg= 2,fvalrm,"
            ' Channel 2 face-velocity alarm.
            configString += myForm.tbAVC6_vavCfg2FvAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg2FvAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg2FvAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg2FvAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg2FvAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav2 fv deviation alarm to the config file
            configString = "vavCfg= 2,fvdev,"
            ' Channel 2 face-velocity deviation alarm.
            configString += myForm.tbAVC6_vavCfg2FvDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg2FvDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg2FvDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav2 sashpos alarm to the config file
            configString = "vavCfg= 2,sashalrm,"
            ' Channel 2 sash alarm with its relay-inverted flag.
            configString += myForm.tbAVC6_vavCfg2SashPositionAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg2SashPositionAlarmEnable.Text + "," + myForm.tbAVC6_vavCfg2RelayInverted.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav3 setpoint to the config file
            configString = "vavCfg= 3,set,"
            ' Channel 3 block, the last one. After its sashalrm record the vav section holds 24
            ' lines, six for each of the four channels.
            configString += myForm.tbAVC6_vavCfg3Setpoint.Text + "," + myForm.tbAVC6_vavCfg3CfmMinVol.Text + "," + myForm.tbAVC6_vavCfg3CfmMaxVol.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav3 cfm alarm to the config file
            configString = "vavCfg= 3,cfmalrm,"
            ' Channel 3 CFM alarm.
            configString += myForm.tbAVC6_vavCfg3CfmAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg3CfmAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg3CfmAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg3CfmAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg3CfmAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav3 cfm deviation alarm to the config file
            configString = "vavCfg= 3,cfmdev,"
            ' Channel 3 CFM deviation alarm.
            configString += myForm.tbAVC6_vavCfg3CfmDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg3CfmDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav3 fv alarm to the config file
            configString = "vavCfg= 3,fvalrm,"
            ' Channel 3 face-velocity alarm.
            configString += myForm.tbAVC6_vavCfg3FvAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg3FvAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg3FvAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg3FvAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg3FvAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav3 fv deviation alarm to the config file
            configString = "vavCfg= 3,fvdev,"
            ' Channel 3 face-velocity deviation alarm.
            configString += myForm.tbAVC6_vavCfg3FvDevAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg3FvDevAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg3FvDevAlarmEnable.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write vav3 sashpos alarm to the config file
            configString = "vavCfg= 3,sashalrm,"
            ' Channel 3 sash alarm, which closes the vav section.
            configString += myForm.tbAVC6_vavCfg3SashPositionAlarmInDelay.Text + "," + myForm.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text + "," + myForm.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text + "," + myForm.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text + "," + myForm.tbAVC6_vavCfg3SashPositionAlarmEnable.Text + "," + myForm.tbAVC6_vavCfg3RelayInverted.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write ao1 configuration to the config file
            configString = "aoCfg=1," + myForm.tbAVC6_AoCfg1Units.Text + "," + myForm.tbAVC6_AoCfg1Mode.Text + "," + myForm.tbAVC6_AoCfg1UserSetting.Text
            ' Analog-output records put the output number (1 to 4) directly after the equals sign
            ' with no space, unlike vavCfg and vlvId. The fields follow as units, mode, user
            ' setting; for example "aoCfg=1,U,M,S".
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write ao2 configuration to the config file
            configString = "aoCfg=2," + myForm.tbAVC6_AoCfg2Units.Text + "," + myForm.tbAVC6_AoCfg2Mode.Text + "," + myForm.tbAVC6_AoCfg2UserSetting.Text
            ' Output 2, with the same three-field layout.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write ao3 configuration to the config file
            configString = "aoCfg=3," + myForm.tbAVC6_AoCfg3Units.Text + "," + myForm.tbAVC6_AoCfg3Mode.Text + "," + myForm.tbAVC6_AoCfg3UserSetting.Text
            ' Output 3.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write ao4 configuration to the config file
            configString = "aoCfg=4," + myForm.tbAVC6_AoCfg4Units.Text + "," + myForm.tbAVC6_AoCfg4Mode.Text + "," + myForm.tbAVC6_AoCfg4UserSetting.Text
            ' Output 4, the last aoCfg record.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write AVC CFM calibration points to config file
            ' cfm ch 1_2
            configString = "cfmCal=0," + myForm.tbAVC6_CfmCal0Ch1_2LowHz.Text + "," + myForm.tbAVC6_CfmCal0Ch1_2LowCfm.Text + "," + myForm.tbAVC6_CfmCal0Ch1_2HighHz.Text + "," + myForm.tbAVC6_CfmCal0Ch1_2HighCfm.Text
            ' Index 0 holds channel pair 1_2 and index 1 holds pair 3_4. Each record is a
            ' two-point calibration written as low Hz, low CFM, high Hz, high CFM; for example
            ' "cfmCal=0,10,50,90,400".
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' cfm ch 3_4
            configString = "cfmCal=1," + myForm.tbAVC6_CfmCal1Ch3_4LowHz.Text + "," + myForm.tbAVC6_CfmCal1Ch3_4LowCfm.Text + "," + myForm.tbAVC6_CfmCal1Ch3_4HighHz.Text + "," + myForm.tbAVC6_CfmCal1Ch3_4HighCfm.Text
            ' Pair 3_4, using the same four-value order as index 0.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write active channels to config file
            configString = "actCh=" + myForm.tbAVC6_ActiveChannels.Text
            ' The active-channel setting is written as the single text value of its box.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write CFM Geometry to config file
            configString = "fCut=" + myForm.tbAVC6_Hi_LoCutoffRatio1_2.Text + "," + myForm.tbAVC6_Hi_LoCutoffRatio3_4.Text + "," + myForm.tbAVC6_MinFreq1_2.Text + "," + myForm.tbAVC6_MinFreq3_4.Text
            ' Four fields: the two cutoff ratios for pair 1_2 and then pair 3_4, followed by the
            ' two minimum frequencies in the same pair order.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' The duct area text is written as typed, without the unit conversion that the sash
            ' dimensions go through further down.
            configString = "fArea=" + myForm.tbAVC6_DuctArea.Text
            ' The record has one field and no trailing comma.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write flow factor to config file
            configString = "flFact=" + myForm.tbAVC6_flFactor.Text
            ' The flow factor is a single field written as typed.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write Bacnet units and display options to config file
            configString = "flUnits=" + myForm.tbAVC6_BacNetVolUnits.Text + "," + myForm.tbAVC6_BacNetVelUnits.Text + "," + myForm.tbAVC6_DisplayVolUnits.Text + "," + myForm.tbAVC6_DisplayVelUnits.Text + "," + AVC6_FhDisplayMode
            ' The fifth field is AVC6_FhDisplayMode rather than a text box, and it is read at the
            ' moment of saving. The first four fields are BACnet volume units, BACnet velocity
            ' units, display volume units and display velocity units.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write flow PID parameters to config file
            configString = "flPid=" + myForm.tbAVC6_flPid_P.Text + "," + myForm.tbAVC6_flPid_I.Text + "," + myForm.tbAVC6_flPid_D.Text + "," + myForm.tbAVC6_flPid_Action.Text + "," + myForm.tbAVC6_flPid_DeadBand.Text + "," + myForm.tbAVC6_flPid_BacPrioLvl.Text + "," + myForm.tbAVC6_flPid_MinFlow.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write CFM LFEC On thresholds
            configString = "lfecOn=" + myForm.tbAVC6_lfecOn1.Text + "," + myForm.tbAVC6_lfecOn2.Text + "," + myForm.tbAVC6_lfecOn3.Text + "," + myForm.tbAVC6_lfecOn4.Text
            ' Four LFEC-on thresholds, one for each of channels 1 to 4. The lfecOff record below
            ' uses the same channel order.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write CFM LFEC Off thresholds
            configString = "lfecOff=" + myForm.tbAVC6_lfecOff1.Text + "," + myForm.tbAVC6_lfecOff2.Text + "," + myForm.tbAVC6_lfecOff3.Text + "," + myForm.tbAVC6_lfecOff4.Text
            ' Four LFEC-off thresholds, in the same channel order as lfecOn.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' write CFM margin values on ch 1_2 and ch 3_4
            configString = "adjCfm=" + myForm.tbAVC6_adjCfm0.Text + "," + myForm.tbAVC6_adjCfm1.Text
            ' Two margin values, pair 1_2 first and then pair 3_4.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write CFM set point index value for 1,2,3 and 4
            If My.Settings.EncryptOutputFile = CheckState.Checked Then
                ' Four CAV setpoint index values for setpoints 1 to 4, in that order.
                configString = "cavSet=" + myForm.tbAVC6_cavSet1.Text + "," + myForm.tbAVC6_cavSet2.Text + "," + myForm.tbAVC6_cavSet3.Text + "," + myForm.tbAVC6_cavSet4.Text
            Else
                configString = "cavSet=" + myForm.tbAVC6_cavSet1.Text + "," + myForm.tbAVC6_cavSet2.Text + "," + myForm.tbAVC6_cavSet3.Text + "," + myForm.tbAVC6_cavSet4.Text
            End If


            ' Here the CrLf pass runs before Cr. The result is the same as in the other records,
            ' because any CR or LF left after the first pass is removed by the next two.
            PrintSaveLine(1, configString.Replace(ControlChars.CrLf, "").Replace(ControlChars.Cr, "").Replace(ControlChars.Lf, ""))

            'write avSet out to the config file
            configString = "avSet=" + myForm.tbAVC6_avSet1_Mode.Text + "," + myForm.tbAVC6_avSet2_oosMinSashPercent.Text + "," + myForm.tbAVC6_avSet3_oosVolCtrlStpt.Text
            ' Three fields: mode, out-of-service minimum sash percent, and out-of-service volume
            ' control setpoint.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write AI scaling values
            configString = "aiScale=1," + myForm.tbAVC6_aiScale1_FullScaleInput.Text + "," + myForm.tbAVC6_aiScale1_Vref.Text + "," + myForm.tbAVC6_aiScale1_PrimaryCal1x.Text + "," + myForm.tbAVC6_aiScale1_PrimaryCal1y.Text + "," + myForm.tbAVC6_aiScale1_PrimaryCal2x.Text + "," + myForm.tbAVC6_aiScale1_PrimaryCal2y.Text + "," + myForm.tbAVC6_aiScale1_Type.Text + "," + myForm.tbAVC6_aiScale1_TypeP1.Text + "," + myForm.tbAVC6_aiScale1_TypeP2.Text + "," + myForm.tbAVC6_aiScale1_TypeP3.Text + "," + myForm.tbAVC6_aiScale1_TypeP4.Text + "," + myForm.tbAVC6_aiScale1_SecondaryCal1x.Text + "," + myForm.tbAVC6_aiScale1_SecondaryCal1y.Text + "," + myForm.tbAVC6_aiScale1_SecondaryCal2x.Text + "," + myForm.tbAVC6_aiScale1_SecondaryCal2y.Text + "," + myForm.tbAVC6_aiScale1_MinInput.Text + "," + myForm.tbAVC6_aiScale1_MaxInput.Text
            ' Each aiScale record holds 17 values after the input number. They are: full-scale
            ' input, Vref, two primary calibration points as x,y pairs, type, four type
            ' parameters, two secondary calibration points as x,y pairs, minimum input and maximum
            ' input.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' Input 2, with the same 17-value order; the number after aiScale= is what tells the
            ' four records apart.
            configString = "aiScale=2," + myForm.tbAVC6_aiScale2_FullScaleInput.Text + "," + myForm.tbAVC6_aiScale2_Vref.Text + "," + myForm.tbAVC6_aiScale2_PrimaryCal1x.Text + "," + myForm.tbAVC6_aiScale2_PrimaryCal1y.Text + "," + myForm.tbAVC6_aiScale2_PrimaryCal2x.Text + "," + myForm.tbAVC6_aiScale2_PrimaryCal2y.Text + "," + myForm.tbAVC6_aiScale2_Type.Text + "," + myForm.tbAVC6_aiScale2_TypeP1.Text + "," + myForm.tbAVC6_aiScale2_TypeP2.Text + "," + myForm.tbAVC6_aiScale2_TypeP3.Text + "," + myForm.tbAVC6_aiScale2_TypeP4.Text + "," + myForm.tbAVC6_aiScale2_SecondaryCal1x.Text + "," + myForm.tbAVC6_aiScale2_SecondaryCal1y.Text + "," + myForm.tbAVC6_aiScale2_SecondaryCal2x.Text + "," + myForm.tbAVC6_aiScale2_SecondaryCal2y.Text + "," + myForm.tbAVC6_aiScale2_MinInput.Text + "," + myForm.tbAVC6_aiScale2_MaxInput.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' Input 3.
            configString = "aiScale=3," + myForm.tbAVC6_aiScale3_FullScaleInput.Text + "," + myForm.tbAVC6_aiScale3_Vref.Text + "," + myForm.tbAVC6_aiScale3_PrimaryCal1x.Text + "," + myForm.tbAVC6_aiScale3_PrimaryCal1y.Text + "," + myForm.tbAVC6_aiScale3_PrimaryCal2x.Text + "," + myForm.tbAVC6_aiScale3_PrimaryCal2y.Text + "," + myForm.tbAVC6_aiScale3_Type.Text + "," + myForm.tbAVC6_aiScale3_TypeP1.Text + "," + myForm.tbAVC6_aiScale3_TypeP2.Text + "," + myForm.tbAVC6_aiScale3_TypeP3.Text + "," + myForm.tbAVC6_aiScale3_TypeP4.Text + "," + myForm.tbAVC6_aiScale3_SecondaryCal1x.Text + "," + myForm.tbAVC6_aiScale3_SecondaryCal1y.Text + "," + myForm.tbAVC6_aiScale3_SecondaryCal2x.Text + "," + myForm.tbAVC6_aiScale3_SecondaryCal2y.Text + "," + myForm.tbAVC6_aiScale3_MinInput.Text + "," + myForm.tbAVC6_aiScale3_MaxInput.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' Input 4, the last aiScale record.
            configString = "aiScale=4," + myForm.tbAVC6_aiScale4_FullScaleInput.Text + "," + myForm.tbAVC6_aiScale4_Vref.Text + "," + myForm.tbAVC6_aiScale4_PrimaryCal1x.Text + "," + myForm.tbAVC6_aiScale4_PrimaryCal1y.Text + "," + myForm.tbAVC6_aiScale4_PrimaryCal2x.Text + "," + myForm.tbAVC6_aiScale4_PrimaryCal2y.Text + "," + myForm.tbAVC6_aiScale4_Type.Text + "," + myForm.tbAVC6_aiScale4_TypeP1.Text + "," + myForm.tbAVC6_aiScale4_TypeP2.Text + "," + myForm.tbAVC6_aiScale4_TypeP3.Text + "," + myForm.tbAVC6_aiScale4_TypeP4.Text + "," + myForm.tbAVC6_aiScale4_SecondaryCal1x.Text + "," + myForm.tbAVC6_aiScale4_SecondaryCal1y.Text + "," + myForm.tbAVC6_aiScale4_SecondaryCal2x.Text + "," + myForm.tbAVC6_aiScale4_SecondaryCal2y.Text + "," + myForm.tbAVC6_aiScale4_MinInput.Text + "," + myForm.tbAVC6_aiScale4_MaxInput.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write AO scaling values
            configString = "aoScale=1," + myForm.tbAVC6_aoScale1FullScaleOutput.Text + "," + myForm.tbAVC6_aoScale1Cal1x.Text + "," + myForm.tbAVC6_aoScale1Cal1y.Text + "," + myForm.tbAVC6_aoScale1Cal2x.Text + "," + myForm.tbAVC6_aoScale1Cal2y.Text + "," + myForm.tbAVC6_aoScale1MinOutput.Text + "," + myForm.tbAVC6_aoScale1MaxOutput.Text
            ' Each aoScale record holds seven values after the output number: full-scale output,
            ' two calibration points as x,y pairs, minimum output and maximum output.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' Output 2, with the same seven-value order.
            configString = "aoScale=2," + myForm.tbAVC6_aoScale2FullScaleOutput.Text + "," + myForm.tbAVC6_aoScale2Cal1x.Text + "," + myForm.tbAVC6_aoScale2Cal1y.Text + "," + myForm.tbAVC6_aoScale2Cal2x.Text + "," + myForm.tbAVC6_aoScale2Cal2y.Text + "," + myForm.tbAVC6_aoScale2MinOutput.Text + "," + myForm.tbAVC6_aoScale2MaxOutput.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' Output 3.
            configString = "aoScale=3," + myForm.tbAVC6_aoScale3FullScaleOutput.Text + "," + myForm.tbAVC6_aoScale3Cal1x.Text + "," + myForm.tbAVC6_aoScale3Cal1y.Text + "," + myForm.tbAVC6_aoScale3Cal2x.Text + "," + myForm.tbAVC6_aoScale3Cal2y.Text + "," + myForm.tbAVC6_aoScale3MinOutput.Text + "," + myForm.tbAVC6_aoScale3MaxOutput.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' Output 4.
            configString = "aoScale=4," + myForm.tbAVC6_aoScale4FullScaleOutput.Text + "," + myForm.tbAVC6_aoScale4Cal1x.Text + "," + myForm.tbAVC6_aoScale4Cal1y.Text + "," + myForm.tbAVC6_aoScale4Cal2x.Text + "," + myForm.tbAVC6_aoScale4Cal2y.Text + "," + myForm.tbAVC6_aoScale4MinOutput.Text + "," + myForm.tbAVC6_aoScale4MaxOutput.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write flow safe Setpoint
            configString = "flSafeSet=" + myForm.tbAVC6_flSafeSet_bacNETDefaultStpt.Text
            ' The BACnet default safe flow setpoint is a single field.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write Max CFM on each channel to the config file
            configString = "maxCfm=" + myForm.tbAVC6_maxCfm1_2.Text + "," + myForm.tbAVC6_maxCfm3_4.Text
            ' Maximum CFM for pair 1_2 and then pair 3_4.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write actLimit out to the config file
            configString = "actLimit=" + myForm.tbAVC6_actLimit_lo.Text + "," + myForm.tbAVC6_actLimit_hi.Text + "," + myForm.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text + "," + myForm.tbAVC6_actLimit_ActuatorFaultInDelay.Text
            ' Four fields: low limit, high limit, actuator deviation fault percent and actuator
            ' fault in-delay.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write actOvr out to the config file
            configString = "actOvr=" + myForm.tbAVC6_actOvr_Enabled.Text + "," + myForm.tbAVC6_actOvr_Position.Text
            ' Two fields: the override enabled flag, then the override position.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write cfmAlrm out to the config file
            configString = "cfmAlrm=" + myForm.tbAVC6_cfmAlrmOutDelay.Text + "," + myForm.tbAVC6_cfmAlrmInDelay.Text + "," + myForm.tbAVC6_cfmAlrmLowerThreshold.Text + "," + myForm.tbAVC6_cfmAlrmUpperThreshold.Text + "," + myForm.tbAVC6_cfmAlrmPolarity.Text + "," + myForm.tbAVC6_cfmAlrmEnabled.Text + "," + myForm.tbAVC6_cfmAlrmStatus.Text
            ' This record puts the out delay before the in delay, which is the reverse of the
            ' vavCfg alarm records. Its seven fields end with polarity, enabled and status.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write devAlrm out to the config file
            configString = "devAlrm=" + myForm.tbAVC6_devAlrmOutDelay.Text + "," + myForm.tbAVC6_devAlrmInDelay.Text + "," + myForm.tbAVC6_devAlrmLowerThreshold.Text + "," + myForm.tbAVC6_devAlrmUpperThreshold.Text + "," + myForm.tbAVC6_devAlrmPolarity.Text + "," + myForm.tbAVC6_devAlrmEnabled.Text + "," + myForm.tbAVC6_devAlrmStatus.Text
            ' The deviation alarm uses the same seven-field order as cfmAlrm: out delay, in delay,
            ' lower, upper, polarity, enabled, status.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write CFM bias setpoint to the config file
            configString = "cfmBiasSet=" + myForm.tbAVC6_cfmBiasSetValue.Text
            ' The bias setpoint is a single field.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out valve's ID string to the config file
            configString = "vlvId= 1," + myForm.tbAVC6_vlvId1.Text
            ' The valve number follows "vlvId= " with a space, and the ID text is written as
            ' typed.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out valve's ID string to the config file
            configString = "vlvId= 2," + myForm.tbAVC6_vlvId2.Text
            ' Valve 2, in the same format as valve 1.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out CAV set point name to the config file
            configString = "cavSetName=0," + myForm.tbAVC6_cavSetName1.Text
            ' Name indexes run from 0 to 3 while the boxes are numbered 1 to 4, so the cavSetName1
            ' box goes to index 0.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out CAV set point name to the config file
            configString = "cavSetName=1," + myForm.tbAVC6_cavSetName2.Text
            ' The cavSetName2 box goes to index 1.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out CAV set point name to the config file
            configString = "cavSetName=2," + myForm.tbAVC6_cavSetName3.Text
            ' The cavSetName3 box goes to index 2.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out CAV set point name to the config file
            configString = "cavSetName=3," + myForm.tbAVC6_cavSetName4.Text
            ' The cavSetName4 box goes to index 3.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out devices tag to the config file
            configString = "tagString=" + myForm.tbAVC6_DevTagString.Text
            ' The device tag text is written as typed.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out devices model string to the config file
            If Not myForm.AVC6ModelOptionsShown Then
                ' The plain model string is written when the actuator-type and model-options
                ' boxes are hidden (the model is not an AVC5 one).
                configString = "modelString=" + myForm.tbAVC6_DevModelString.Text
            Else
                ' Otherwise all three parts are joined with hyphens. For example, model "A",
                ' actuator "B" and options "C" give "modelString=A-B-C", and an empty options box
                ' gives "modelString=A-B-".
                configString = "modelString=" + myForm.tbAVC6_DevModelString.Text + "-" + myForm.cbAVC6_actuatorType.Text + "-" + myForm.tbAVC6_ModelOptions.Text
            End If
            ' Whichever branch built the string, the modelString record passes through the same
            ' line-break removal, which also covers the combo-box text in the hyphenated form.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out device manufacturing date string to the config file
            configString = "mfrDate=" + myForm.tbAVC6_DevMfrDate.Text
            ' The manufacturing date text is written as typed, with no date parsing or
            ' reformatting.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write lfecCutDisable_1_2, lfecCutEnable_1_2, lfecCutDisable_3_4, lfecCutEnable_3_4, HzToDisableLFEC1SideFlow and ValvePercentToDisableLFEC1SideFlow to the config file
            configString = "lfecCut=" + myForm.tbAVC6_LFECCutDisable_1_2.Text + "," + myForm.tbAVC6_LFECCutEnable_1_2.Text + "," + myForm.tbAVC6_LFECCutDisable_3_4.Text + "," + myForm.tbAVC6_LFECCutEnable_3_4.Text + "," + myForm.tbAVC6_HzToDisableLFEC1SideFlow.Text + "," + myForm.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text
            ' Six fields, in the order given in the comment above: the cut disable and enable for
            ' pair 1_2, the same for pair 3_4, then the Hz and valve-percent values.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            'write Ftune max filter and frequency to the config file
            configString = "ftune=" + myForm.tbAVC6_FtuneFilterMax.Text + "," + myForm.tbAVC6_FtunefAtFilterMax.Text.Replace(ControlChars.Cr, "")
            ' Two fields: the filter maximum, then the frequency at that maximum.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write bacnet baud rate, DeviceObjectName, and DeviceObjectDescription to config file
            configString = "bacBaud=" + myForm.tbAVC6_BACnetSpeed.Text + "," + myForm.tbAVC6_BACnetDeviceObjectName.Text + "," + myForm.tbAVC6_BACnetDeviceObjectDescription.Text
            ' The baud rate is followed by the device object name and description. These last two
            ' are free text, so a comma inside them is written as it stands and acts as one more
            ' separator in the line.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            'write bacnet device id to config file
            configString = "bacDevId=" + myForm.tbAVC6_BACnetDeviceId.Text
            ' The BACnet device ID is a single field.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write AirStep ki calibration to config file
            configString = "doKiCal=" + myForm.tbAVC6_KiCalLowDp.Text + "," + myForm.tbAVC6_KiCalLowIntegral.Text + "," + myForm.tbAVC6_KiCalHighDp.Text + "," + myForm.tbAVC6_KiCalHighIntegral.Text + "," + myForm.tbAVC6_KiCalFilter.Text
            ' Five fields: low DP, low integral, high DP, high integral and filter.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write AirStep kp calibration to config file
            If My.Settings.EncryptOutputFile = CheckState.Checked Then
                ' This uses the same five-field layout as doKiCal, with the Kp controls.
                configString = "doKpCal=" + myForm.tbAVC6_KpCalLowDp.Text + "," + myForm.tbAVC6_KpCalLowIntegral.Text + "," + myForm.tbAVC6_KpCalHighDp.Text + "," + myForm.tbAVC6_KpCalHighIntegral.Text + "," + myForm.tbAVC6_KpCalFilter.Text
            Else
                configString = "doKpCal=" + myForm.tbAVC6_KpCalLowDp.Text + "," + myForm.tbAVC6_KpCalLowIntegral.Text + "," + myForm.tbAVC6_KpCalHighDp.Text + "," + myForm.tbAVC6_KpCalHighIntegral.Text + "," + myForm.tbAVC6_KpCalFilter.Text
            End If

            ' One write after End If serves both branches of the doKpCal setting.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write sash definition to config file
            If My.Settings.EncryptOutputFile = CheckState.Checked Then
                ' The first six dimension fields pass through ConvertToLinearDeviceUnits before
                ' they are joined. The other eight are written raw, which makes 14 fields in all.
                configString = "sashDef=" + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxVertWidthFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxVertHeightFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefAirFoilSlotHeightFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefBypassSlotHeightFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxHorzWidthFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxHorzHeightFt.Text) + "," + myForm.tbAVC6_sashDefSashMode.Text + "," + myForm.tbAVC6_sashDefFvOpenAreaAdjust.Text + "," + myForm.tbAVC6_sashDefSashSensorFaultEnable.Text + "," + myForm.tbAVC6_sashDefMaxVertOpenRaw.Text + "," + myForm.tbAVC6_sashDefMinVertOpenRaw.Text + "," + myForm.tbAVC6_sashDefMaxHorzOpenRaw.Text + "," + myForm.tbAVC6_sashDefMinHorzOpenRaw.Text + "," + myForm.tbAVC6_sashDefVertSashSensors.Text
            Else
                configString = "sashDef=" + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxVertWidthFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxVertHeightFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefAirFoilSlotHeightFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefBypassSlotHeightFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxHorzWidthFt.Text) + "," + ConvertToLinearDeviceUnits(myForm.tbAVC6_sashDefMaxHorzHeightFt.Text) + "," + myForm.tbAVC6_sashDefSashMode.Text + "," + myForm.tbAVC6_sashDefFvOpenAreaAdjust.Text + "," + myForm.tbAVC6_sashDefSashSensorFaultEnable.Text + "," + myForm.tbAVC6_sashDefMaxVertOpenRaw.Text + "," + myForm.tbAVC6_sashDefMinVertOpenRaw.Text + "," + myForm.tbAVC6_sashDefMaxHorzOpenRaw.Text + "," + myForm.tbAVC6_sashDefMinHorzOpenRaw.Text + "," + myForm.tbAVC6_sashDefVertSashSensors.Text
            End If
            ' The conversion runs while the string is being built. If it throws, no sashDef line
            ' is written, the records already written stay in the file's buffer, and the Catch
            ' closes the file.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))


            ' write AirStep purge Config to config file
            configString = "purgeCfg=" + myForm.tbAVC6_purgeCfgHowPurge.Text + "," + myForm.tbAVC6_purgeCfgPurgeAct.Text + "," + myForm.tbAVC6_purgeCfgPurgeCfm.Text + "," + myForm.tbAVC6_purgeCfgPurgeActive.Text
            ' Four fields: how to purge, purge action, purge CFM and purge active.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write Digital Input #0 config to config file
            configString = "diCfg=0," + myForm.tbAVC6_diCfg0ActiveInactiveDelay.Text + "," + myForm.tbAVC6_diCfg0InactiveActiveDelay.Text + "," + myForm.tbAVC6_diCfg0Enable.Text + "," + myForm.tbAVC6_diCfg0LcdMessage.Text
            ' Four fields: active-to-inactive delay, inactive-to-active delay, enable, and the LCD
            ' message text.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write Digital Input #1 config to config file
            configString = "diCfg=1," + myForm.tbAVC6_diCfg1ActiveInactiveDelay.Text + "," + myForm.tbAVC6_diCfg1InactiveActiveDelay.Text + "," + myForm.tbAVC6_diCfg1Enable.Text + "," + myForm.tbAVC6_diCfg1LcdMessage.Text
            ' Digital input 1, with the same four-field layout as input 0.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write the filt configuration
            configString = "filtc=" + myForm.tbAVC6_DisplayedCfmFilter.Text + "," + myForm.tbAVC6_AoCfmFilter.Text + "," + myForm.tbAVC6_DisplayedFvFilter.Text + "," + myForm.tbAVC6_AOFvFilter.Text + "," + myForm.tbAVC6_DisplayedFaceOpenAreaFilter.Text + "," + myForm.tbAVC6_AoFaceOpenAreaFilter.Text + "," + myForm.tbAVC6_DisplayedFvSecondFilter.Text
            ' Seven filter values. Displayed and AO values alternate for CFM, face velocity and
            ' face open area, and the displayed second face-velocity filter comes last.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' Six fields: value, minimum-volume high-FV deviation percent, its timeout, re-beep
            ' interval minutes, re-beep expiry minutes and sash-closed LED colour.
            configString = "doSet=" + myForm.tbAVC6_doSetValue.Text + "," + myForm.tbAVC6_doSetMinVolHighFvDevPercent.Text + "," + myForm.tbAVC6_doSetMinVolHighFvTimeout.Text + "," + myForm.tbAVC6_doSetReBeepIntervalMins.Text + "," + myForm.tbAVC6_doSetReBeepExpMins.Text + "," + myForm.tbAVC6_doSetSashClosedLedColor.Text
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write flash count to config file
            configString = "flshCnt=" + myForm.tbAVC6_FlashCount.Text
            ' The flash count is a single field.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))

            ' write out devices manufacturing serial number string to the config file - EEPROM not flash
            configString = "eSn=" + myForm.tbAVC6_ElecSerialNumber.Text
            ' The electronic serial number text is written as typed.
            PrintSaveLine(1, configString.Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, ""))
            ' A fixed literal written after all the settings, so it is always the last line of a
            ' completed file. It needs no line-break removal.
            PrintSaveLine(1, "flshWrite=1")
            ' The normal-path close flushes and releases file number 1. If it throws, the Catch
            ' still calls CloseAfterFailedWrite, because fileOpened is True.
            FileClose(1)
        Catch ex As System.Exception
            ' Runs only when this routine opened the file; otherwise file number 1 is left
            ' untouched.
            If fileOpened Then CloseAfterFailedWrite(1)
            ' A bare Throw rethrows the same exception with its original stack trace, so the
            ' caller sees the failure. If CloseAfterFailedWrite throws instead, that exception
            ' leaves this routine in its place.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Closes a file number after a failed write. The text the write left in the buffer makes the
    ''' first close fail again; the second close then releases the number.
    ''' </summary>
    Friend Sub CloseAfterFailedWrite(fileNumber As Integer)
        ' The first close attempt. Any exception from it is caught so that the second attempt can
        ' run.
        Try
            FileClose(fileNumber)
        Catch
            ' The second close is not inside any Try. If it also fails, that exception goes to
            ' AVCCreateConfigFile's Catch and on to its caller, replacing the exception that was
            ' being handled.
            FileClose(fileNumber)
        End Try
    End Sub
End Module
