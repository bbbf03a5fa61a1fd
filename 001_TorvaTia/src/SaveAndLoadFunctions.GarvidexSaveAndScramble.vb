' Writes the device settings shown on the converter or viewer form to a text file as key=value
' lines, and provides a character-shifting scramble and its reverse. Each create method opens file
' number 1 at its form's save-dialog path. It builds each line from text boxes joined with commas,
' strips carriage returns and line feeds, and hands the line to PrintSaveLine. PrintSaveLine
' applies Scramble when the EncryptOutputFile setting is checked and appends CRLF. Unscramble
' reverses Scramble for one line, so a scrambled file has to be split on CRLF before each line is
' unscrambled. Both create methods use file number 1, so neither can run while the other has it
' open.
Partial Module SaveAndLoadFunctions
    ''' <summary>
    ''' Writes one line per setting group from frmGARVIDEXConverter in a fixed key order and ends
    ''' with flshWrite=1. The path must already be set in SaveFileDialog1.FileName. Values are
    ''' written as typed, with no validation or escaping, so a comma inside a text box adds an extra
    ''' field to its line.
    ''' </summary>
    Friend Sub GARVIDEXCreateConfigFile()
        Try
            ' OpenMode.Output creates the file or truncates an existing one. File number 1 is
            ' fixed, so FileOpen raises an error if that number is already open in this program.
            FileOpen(1, frmGARVIDEXConverter.SaveFileDialog1.FileName, OpenMode.Output)

            Dim mytext As String = ""

            ' This key is followed by a space ("version= " then the three values), unlike every
            ' other key, so a reader that matches keys exactly must expect that form.
            mytext = "version= " & frmGARVIDEXConverter.tbGARVIDEX6_TransmitterVersion.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_CompileDate.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_DisplayVersion.Text
            ' The Replace chain leaves no CR or LF anywhere in the line. Each setting group is
            ' therefore exactly one physical line, even if a multi-line text box holds line
            ' breaks.
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cpuId=" & frmGARVIDEXConverter.tbGARVIDEX6_CpuIdNumber.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cpuType=" & frmGARVIDEXConverter.tbGARVIDEX6_CpuType.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' Five comma-separated fields with no names of their own; the position of each value
            ' is the only way to tell them apart, so this order must match whatever parses the
            ' file.
            mytext = "bleConfig1=" & frmGARVIDEXConverter.tbGARVIDEX6_BTTagNumber.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_bleEnabled.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_bleConfigured.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_bleRequestsTimeout.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_resetBluetoothTimeout.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "AimAccunetId=" & frmGARVIDEXConverter.tbGARVIDEX6_AccuNetId.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "demoMode=" & frmGARVIDEXConverter.tbGARVIDEX6_demoMode.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "bacBaud=" & frmGARVIDEXConverter.tbGARVIDEX6_BACnetSpeed.Text & "," _
                    & frmGARVIDEXConverter.tbGARVIDEX6_BACnetDeviceObjectName.Text & "," _
                    & frmGARVIDEXConverter.tbGARVIDEX6_BACnetDeviceObjectDescription.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' The literal 1 is written as the first field, ahead of the seven text-box values, so
            ' this line always has at least eight fields.
            mytext = "aoScale=1," & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1FullScaleOutput.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal1x.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal1y.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal2x.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1Cal2y.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1MinOutput.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_aoScale1MaxOutput.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "adjCfm=" & frmGARVIDEXConverter.tbGARVIDEX6_adjCfm0.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_adjCfm1.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "tagString=" & frmGARVIDEXConverter.tbGARVIDEX6_DevTagString.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "mfrDate=" & frmGARVIDEXConverter.tbGARVIDEX6_DevMfrDate.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' Three parts are joined with hyphens here, unlike the viewer method. For example,
            ' model "AB", actuator "X" and empty options give "modelString=AB-X-", so an empty
            ' part still leaves its hyphen.
            mytext = "modelString=" & frmGARVIDEXConverter.tbGARVIDEX6_DevModelString.Text & "-" & frmGARVIDEXConverter.cbGARVIDEX6_actuatorType.Text & "-" & frmGARVIDEXConverter.tbGARVIDEX6_ModelOptions.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "bacDevId=" & frmGARVIDEXConverter.tbGARVIDEX6_BACnetDeviceId.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "macAddr=" & frmGARVIDEXConverter.tbGARVIDEX6_macAddress.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' Like aoScale, this line starts with a literal 1 field, followed by three text-box
            ' values.
            mytext = "aoCfg=1," & frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1Units.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1Mode.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_AoCfg1UserSetting.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' Six fields: the disable and enable values for channels 1_2, then those for channels
            ' 3_4, then the Hz and valve-percent values, in that order.
            mytext = "lfecCut=" & frmGARVIDEXConverter.tbGARVIDEX6_LFECCutDisable_1_2.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_LFECCutEnable_1_2.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_LFECCutDisable_3_4.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_LFECCutEnable_3_4.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "actCh=" & frmGARVIDEXConverter.tbGARVIDEX6_ActiveChannels.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "maxCfm=" & frmGARVIDEXConverter.tbGARVIDEX6_maxCfm1_2.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_maxCfm3_4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "lfecOff=" & frmGARVIDEXConverter.tbGARVIDEX6_lfecOff1.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_lfecOff2.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_lfecOff3.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_lfecOff4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "lfecOn=" & frmGARVIDEXConverter.tbGARVIDEX6_lfecOn1.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_lfecOn2.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_lfecOn3.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_lfecOn4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "flUnits=" & frmGARVIDEXConverter.tbGARVIDEX6_flUnitsBacnet.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_flUnitsDisplay.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "fArea=" & frmGARVIDEXConverter.tbGARVIDEX6_DuctArea.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "fCut=" & frmGARVIDEXConverter.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_MinFreq1_2.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_MinFreq3_4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' The two cfmCal lines share one key and are told apart only by their leading 0 or 1,
            ' so a reader must keep both rather than let the second replace the first.
            mytext = "cfmCal=0," _
                & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text & "," _
                & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cfmCal=1," _
               & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text & "," _
               & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text & "," _
               & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text & "," _
               & frmGARVIDEXConverter.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "ftune=" & frmGARVIDEXConverter.tbGARVIDEX6_FtuneFilterMax.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_FtunefAtFilterMax.Text.Replace(ControlChars.Cr, "")
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "filtc=" & frmGARVIDEXConverter.tbGARVIDEX6_CfmFilter.Text & "," & frmGARVIDEXConverter.tbGARVIDEX6_Ao1Filter.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "flshCnt=" & frmGARVIDEXConverter.tbGARVIDEX6_FlashCount.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "eSn=" & frmGARVIDEXConverter.tbGARVIDEX6_ElecSerialNumber.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' A fixed closing line that reads no control; it is scrambled like every other line
            ' when the setting is on.
            PrintSaveLine(1, "flshWrite=1")

            ' The file is closed here only when every write succeeds; an exception from FileOpen
            ' or any PrintSaveLine call jumps straight to the Catch.
            FileClose(1)
        Catch ex As Exception
            ' File number 1 is handed to CloseAfterFailedWrite, then Throw rethrows the same
            ' exception with its stack trace, so the caller sees the original failure.
            CloseAfterFailedWrite(1)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Writes the same keys in the same order as GARVIDEXCreateConfigFile, but reads
    ''' frmGARVIDEXViewer, and its modelString holds only the model text box. Keeping the two
    ''' methods' keys in step matters wherever the same reader loads both kinds of file.
    ''' </summary>
    Friend Sub GARVIDEXCreateViewerConfigFile()
        Try
            ' Uses the same fixed file number 1 as the converter method, with the same
            ' create-or-truncate behaviour.
            FileOpen(1, frmGARVIDEXViewer.SaveFileDialog1.FileName, OpenMode.Output)

            Dim mytext As String = ""

            mytext = "version= " & frmGARVIDEXViewer.tbGARVIDEX6_TransmitterVersion.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_CompileDate.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_DisplayVersion.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cpuId=" & frmGARVIDEXViewer.tbGARVIDEX6_CpuIdNumber.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cpuType=" & frmGARVIDEXViewer.tbGARVIDEX6_CpuType.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "bleConfig1=" & frmGARVIDEXViewer.tbGARVIDEX6_BTTagNumber.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_bleEnabled.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_bleConfigured.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_bleRequestsTimeout.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_resetBluetoothTimeout.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "AimAccunetId=" & frmGARVIDEXViewer.tbGARVIDEX6_AccuNetId.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "demoMode=" & frmGARVIDEXViewer.tbGARVIDEX6_demoMode.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "bacBaud=" & frmGARVIDEXViewer.tbGARVIDEX6_BACnetSpeed.Text & "," _
                    & frmGARVIDEXViewer.tbGARVIDEX6_BACnetDeviceObjectName.Text & "," _
                    & frmGARVIDEXViewer.tbGARVIDEX6_BACnetDeviceObjectDescription.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "aoScale=1," & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1FullScaleOutput.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal1x.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal1y.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal2x.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1Cal2y.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1MinOutput.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_aoScale1MaxOutput.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "adjCfm=" & frmGARVIDEXViewer.tbGARVIDEX6_adjCfm0.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_adjCfm1.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "tagString=" & frmGARVIDEXViewer.tbGARVIDEX6_DevTagString.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "mfrDate=" & frmGARVIDEXViewer.tbGARVIDEX6_DevMfrDate.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            ' Only the model string text box is written, without the actuator type and options
            ' parts that the converter joins on.
            mytext = "modelString=" & frmGARVIDEXViewer.tbGARVIDEX6_DevModelString.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "bacDevId=" & frmGARVIDEXViewer.tbGARVIDEX6_BACnetDeviceId.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "macAddr=" & frmGARVIDEXViewer.tbGARVIDEX6_macAddress.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "aoCfg=1," & frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1Units.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1Mode.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_AoCfg1UserSetting.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "lfecCut=" & frmGARVIDEXViewer.tbGARVIDEX6_LFECCutDisable_1_2.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_LFECCutEnable_1_2.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_LFECCutDisable_3_4.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_LFECCutEnable_3_4.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "actCh=" & frmGARVIDEXViewer.tbGARVIDEX6_ActiveChannels.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "maxCfm=" & frmGARVIDEXViewer.tbGARVIDEX6_maxCfm1_2.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_maxCfm3_4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "lfecOff=" & frmGARVIDEXViewer.tbGARVIDEX6_lfecOff1.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_lfecOff2.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_lfecOff3.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_lfecOff4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "lfecOn=" & frmGARVIDEXViewer.tbGARVIDEX6_lfecOn1.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_lfecOn2.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_lfecOn3.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_lfecOn4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "flUnits=" & frmGARVIDEXViewer.tbGARVIDEX6_flUnitsBacnet.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_flUnitsDisplay.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "fArea=" & frmGARVIDEXViewer.tbGARVIDEX6_DuctArea.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "fCut=" & frmGARVIDEXViewer.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_MinFreq1_2.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_MinFreq3_4.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cfmCal=0," _
                & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text & "," _
                & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "cfmCal=1," _
               & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text & "," _
               & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text & "," _
               & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text & "," _
               & frmGARVIDEXViewer.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "ftune=" & frmGARVIDEXViewer.tbGARVIDEX6_FtuneFilterMax.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_FtunefAtFilterMax.Text.Replace(ControlChars.Cr, "")
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "filtc=" & frmGARVIDEXViewer.tbGARVIDEX6_CfmFilter.Text & "," & frmGARVIDEXViewer.tbGARVIDEX6_Ao1Filter.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "flshCnt=" & frmGARVIDEXViewer.tbGARVIDEX6_FlashCount.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            mytext = "eSn=" & frmGARVIDEXViewer.tbGARVIDEX6_ElecSerialNumber.Text
            PrintSaveLine(1, mytext.Replace(ControlChars.Cr, "").Replace(vbCrLf, "").Replace(ControlChars.Lf, ""))

            PrintSaveLine(1, "flshWrite=1")

            FileClose(1)
        Catch ex As Exception
            CloseAfterFailedWrite(1)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Scrambles the whole line, key included, so a scrambled file has no readable keys. The
    ''' setting is read again for every line.
    ''' </summary>
    Private Sub PrintSaveLine(ByVal FileNumber As Integer, ByVal LineToSave As String)
        ' Only CheckState.Checked turns scrambling on; any other stored state, including
        ' Indeterminate, writes plain text.
        If My.Settings.EncryptOutputFile = CheckState.Checked Then
            LineToSave = Scramble(LineToSave)
        End If

        ' Insert at Length appends. CRLF is added after scrambling, so it stays a plain line break
        ' that a reader can split on before calling Unscramble.
        LineToSave = LineToSave.Insert(LineToSave.Length, vbCrLf)

        ' Print writes the string without adding a newline of its own, so the CRLF appended above
        ' is the only line terminator.
        Print(FileNumber, LineToSave)

        LineToSave = ""
    End Sub

    ''' <summary>
    ''' Reads only the even positions, which hold the shifted real characters, and walks backward
    ''' from the end undoing the alternating shifts. The last kept character is shifted down by 1,
    ''' the one before it up by 1, and so on. For example, "P`Qc" reads 'c' to get 'b', then '`' to
    ''' get 'a', returning "ab".
    ''' </summary>
    Friend Function Unscramble(ByRef Original_Black) As String
        ' A runtime error inside the loop is skipped and execution moves on to the next statement,
        ' so a bad character does not stop a string from being returned.
        On Error Resume Next
        Dim Original_Clear, Current_Char, Odd_Digit, Counter
        Original_Clear = ""
        Odd_Digit = False
        ' Counter runs Len, Len-2, and so on down to 2; the odd positions hold random filler and
        ' are never read.
        For Counter = Len(Original_Black) To 2 Step -2
            Current_Char = Mid$(Original_Black, Counter, 1)
            ' The alternation starts from the end of the string, as in Scramble, so the shifts
            ' line up counted from the last character rather than the first.
            If Odd_Digit = True Then
                Odd_Digit = False
                Current_Char = Chr(Asc(Current_Char) + 1)
            Else
                Odd_Digit = True
                Current_Char = Chr(Asc(Current_Char) - 1)
            End If
            ' Prepending while walking backward rebuilds the text in its original order.
            Original_Clear = Current_Char & Original_Clear
        Next
        Return Original_Clear
    End Function

    ''' <summary>
    ''' Turns each clear character into a pair, random filler followed by the shifted character, so
    ''' the output is twice the input length. Walking from the end, the last character gets +1, the
    ''' one before it -1, alternating. For example, "ab" becomes 'b'+1 = 'c' and 'a'-1 = '`', giving
    ''' filler,'`',filler,'c', such as "P`Qc".
    ''' </summary>
    Friend Function Scramble(ByRef Original_Clear As String) As String
        ' Errors are skipped and execution continues, so the loop always finishes and returns
        ' whatever has been built.
        On Error Resume Next

        ' Randomize seeds Rnd from the system timer, so the same line scrambles to different text
        ' on each run. Only the even positions are the same every time.
        Randomize()

        Dim Original_Black, BlackChar, Current_Char, Odd_Digit, Counter
        Original_Black = ""
        Odd_Digit = False

        For Counter = Len(Original_Clear) To 1 Step -1
            Current_Char = Mid$(Original_Clear, Counter, 1)
            If Odd_Digit = True Then
                Odd_Digit = False
                Current_Char = Chr(Asc(Current_Char) - 1)
            Else
                Odd_Digit = True
                Current_Char = Chr(Asc(Current_Char) + 1)
            End If

            ' 122 * Rnd() lies in [0, 122), so after adding 48 and applying Int the filler code is
            ' 48 through 169. For example, Rnd 0.5 gives 61 + 48 = 109, which is 'm'.
            BlackChar = Chr(Int(122 * Rnd() + 48))

            ' Prepending filler, then the shifted character, then the text built so far keeps the
            ' clear order and puts every filler at an odd position, which is exactly what
            ' Unscramble skips.
            Original_Black = BlackChar & Current_Char & Original_Black
        Next
        Return Original_Black
    End Function
End Module
