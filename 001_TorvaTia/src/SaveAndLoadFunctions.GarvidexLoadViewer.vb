' Loads a saved device settings file into the GARVIDEX viewer form, one line at a time, and copies
' most values into module-level Factory_ variables. The opening lines decide whether the file is
' read as plain text or passed through Unscramble first. Each line is split on commas and equals
' signs, and its first field is a key that picks which text boxes and variables get the remaining
' fields. A line that has fewer fields than its key needs is partly applied and then skipped. The
' file is read through file number 2 at UserFilePath, so UserFilePath must be set before the call.
Partial Module SaveAndLoadFunctions

    Friend Sub GARVIDEXLoadViewer()
        ' Becomes True when a line without "version" is read before any line that has it, and is
        ' never reset inside the loop, so every later line is unscrambled too.
        Dim badFile As Boolean = False
        ' Stays True until the first raw line containing "version" is seen, so the scrambled-file
        ' test keeps running on each line up to that point.
        Dim headerLine As Boolean = True
        'open the file at UserFilePath for reading
        FileOpen(2, UserFilePath, OpenMode.Input)

        ' Both flags are set again after FileOpen, so each call starts with plain reading and the
        ' header test active.
        badFile = False
        headerLine = True

        ' EOF and LineInput work on the same file number 2 opened above, and each pass reads
        ' exactly one line.
        Do While Not EOF(2)
            Dim Pline As String = LineInput(2)
            Dim Pfields As String()

            ' The test runs on the raw line before any unscrambling. A plain file whose first line
            ' is "version=..." clears headerLine. A scrambled first line, or an empty one, sets
            ' badFile, because an empty string contains no "version".
            If (Pline.Contains("version") = False) And headerLine Then
                badFile = True
            ElseIf headerLine Then
                headerLine = False
            End If

            ' Once badFile is set, every line from here to the end of the file goes through
            ' Unscramble before it is split.
            If badFile Then
                ' Splitting on both ',' and '=' turns "cpuId=ABC123" into {"cpuId","ABC123"}, so
                ' index 0 is the key and the values start at index 1.
                Pline = Unscramble(Pline)
            End If

            'line is a comma separated string with 0 index being title 1 index being value
            Pfields = Pline.Split(New Char() {","c, "="c})

            ' The form's default instance is used, so the values land on the shared form and not
            ' on a new window.
            Dim viewer As frmGARVIDEXViewer = frmGARVIDEXViewer

            ' Each branch indexes Pfields directly. A short line throws IndexOutOfRangeException
            ' part way through, and the assignments made before that point stay in effect.
            Try
                ' Keys are matched with case-sensitive substring tests, and the first branch that
                ' matches wins, so the order of the branches decides how a key is handled.
                ' Example: "version=1.0,X" splits into three fields. It sets TransmitterVersion,
                ' CompileDate and their Factory_ values, then Pfields(3) throws, and
                ' DisplayVersion keeps whatever it held before.
                If Pfields(0).Contains("version") Then
                    viewer.tbGARVIDEX6_TransmitterVersion.Text = Pfields(1)
                    Factory_BoardVersion = Pfields(1)

                    viewer.tbGARVIDEX6_CompileDate.Text = Pfields(2)
                    Factory_CompileDate = Pfields(2)

                    viewer.tbGARVIDEX6_DisplayVersion.Text = Pfields(3)
                    Factory_DisplayVersion = Pfields(3)

                ElseIf Pfields(0).Contains("cpuId") Then 'code for CPU ID
                    ' Single-value keys such as this one only read index 1. "cpuId" alone, with no
                    ' '=' or ',', has one field and throws here, so nothing is changed.
                    viewer.tbGARVIDEX6_CpuIdNumber.Text = Pfields(1)
                    Factory_CpuIdNumber = Pfields(1)

                ElseIf Pfields(0).Contains("cpuType") Then 'code for CPU Type
                    viewer.tbGARVIDEX6_CpuType.Text = Pfields(1)
                    Factory_CpuPassword = Pfields(1)

                ElseIf Pfields(0).Contains("bleConfig1") Then
                    ' The bleConfig1 line needs six fields: the key and five values in order, from
                    ' tag number through the Bluetooth reset timeout.
                    viewer.tbGARVIDEX6_BTTagNumber.Text = Pfields(1)
                    Factory_BTTagNumber = Pfields(1)

                    viewer.tbGARVIDEX6_bleEnabled.Text = Pfields(2)
                    Factory_bleEnabled = Pfields(2)
                    viewer.tbGARVIDEX6_bleConfigured.Text = Pfields(3)
                    Factory_bleConfigured = Pfields(3)
                    viewer.tbGARVIDEX6_bleRequestsTimeout.Text = Pfields(4)
                    Factory_bleRequestsTimeout = Pfields(4)
                    viewer.tbGARVIDEX6_resetBluetoothTimeout.Text = Pfields(5)
                    Factory_resetBluetoothTimeout = Pfields(5)

                ElseIf Pfields(0).Contains("baPoll") Or Pfields(0).Contains("macAddr") Then
                    ' Either the "baPoll" key or the "macAddr" key fills the same MAC address box
                    ' and variable.
                    viewer.tbGARVIDEX6_macAddress.Text = Pfields(1)
                    Factory_macAddress = Pfields(1)

                ElseIf Pfields(0).Contains("AimAccunetId") Then
                    viewer.tbGARVIDEX6_AccuNetId.Text = Pfields(1)
                    Factory_AccunNetId = Pfields(1)

                ElseIf Pfields(0).Contains("tagString") Then
                    viewer.tbGARVIDEX6_DevTagString.Text = Pfields(1)
                    Factory_DevTagString = Pfields(1)

                ElseIf Pfields(0).Contains("modelString") Then
                    viewer.tbGARVIDEX6_DevModelString.Text = Pfields(1)
                    Factory_DevModelString = Pfields(1)

                ElseIf Pfields(0).Contains("mfrDate") Then
                    viewer.tbGARVIDEX6_DevMfrDate.Text = Pfields(1)
                    Factory_DevMfrDate = Pfields(1)

                ElseIf Pfields(0).Contains("bacDevId") Then
                    viewer.tbGARVIDEX6_BACnetDeviceId.Text = Pfields(1)
                    Factory_BACnetDeviceId = Pfields(1)

                ElseIf Pfields(0).Contains("eSn") Then
                    viewer.tbGARVIDEX6_ElecSerialNumber.Text = Pfields(1)
                    Factory_eSn = Pfields(1)

                ElseIf Pfields(0).Contains("actCh") Then '--------------------------------------ACTIVE CHANNELS
                    viewer.tbGARVIDEX6_ActiveChannels.Text = Pfields(1)
                    Factory_ActiveChannels = Pfields(1)

                ElseIf Pfields(0).Contains("aoScale") Then '--------------------------------------ANALOGUE OUTPUT SCALING - 
                    ' Only the first value is trimmed, and the other seven are copied exactly as
                    ' they appear. This branch and the aoCfg branch fill only the viewer and set
                    ' no Factory_ variables.
                    Pfields(1) = Pfields(1).Trim                        'ao1 - Auxillary Analog Output 1
                    viewer.tbGARVIDEX6_aoScale1.Text = Pfields(1)                                'The first three variables show the scaled output after conversion
                    viewer.tbGARVIDEX6_aoScale1FullScaleOutput.Text = Pfields(2)                  'adcao = conversion from voltage (ADC) to mapped values
                    viewer.tbGARVIDEX6_aoScale1Cal1x.Text = Pfields(3)                            'dacao = conversion from mapped values to digital/analog(DAC)
                    viewer.tbGARVIDEX6_aoScale1Cal1y.Text = Pfields(4)                            'Cal1x = input voltage(mv)                | Cal1y = Scaled output (mapped values)
                    viewer.tbGARVIDEX6_aoScale1Cal2x.Text = Pfields(5)                            'Cal2x = alternate input voltage (mv)     | Cal2y = alternate Scaled output(mapped values)
                    viewer.tbGARVIDEX6_aoScale1Cal2y.Text = Pfields(6)                           'Note: Only analog scale 1 is used on the board
                    viewer.tbGARVIDEX6_aoScale1MinOutput.Text = Pfields(7)                       'aoCfg - Auxillary Analog Output. UNITS must match in both instances for the value to display correctly
                    viewer.tbGARVIDEX6_aoScale1MaxOutput.Text = Pfields(8)

                ElseIf Pfields(0).Contains("aoCfg") Then
                    ' A full aoCfg line has five fields: the key, then config, units, mode and
                    ' user setting.
                    Pfields(1) = Pfields(1).Trim
                    viewer.tbGARVIDEX6_AoCfg1.Text = Pfields(1)
                    viewer.tbGARVIDEX6_AoCfg1Units.Text = Pfields(2)
                    viewer.tbGARVIDEX6_AoCfg1Mode.Text = Pfields(3)
                    viewer.tbGARVIDEX6_AoCfg1UserSetting.Text = Pfields(4)


                    ''--------------------------------------------------------------------------END ANALOGUE OUTPUT SCALING

                ElseIf Pfields(0).Contains("lfecCut") Then 'code for LFEC Settings   #   ###############################################
                    ' The lfecCut line needs seven fields. It is tested before lfecOn and lfecOff,
                    ' but its key text does not contain either of those keys.
                    viewer.tbGARVIDEX6_LFECCutDisable_1_2.Text = Pfields(1)
                    Factory_LFECCutDisable1_2 = Pfields(1)
                    viewer.tbGARVIDEX6_LFECCutEnable_1_2.Text = Pfields(2)
                    Factory_LFECCutEnable1_2 = Pfields(2)
                    viewer.tbGARVIDEX6_LFECCutDisable_3_4.Text = Pfields(3)
                    Factory_LFECCutDisable3_4 = Pfields(3)
                    viewer.tbGARVIDEX6_LFECCutEnable_3_4.Text = Pfields(4)
                    Factory_LFECCutEnable3_4 = Pfields(4)
                    viewer.tbGARVIDEX6_HzToDisableLFEC1SideFlow.Text = Pfields(5)
                    Factory_HzToDisableLFEC1SideFlow = Pfields(5)
                    viewer.tbGARVIDEX6_ValvePercentToDisableLFEC1SideFlow.Text = Pfields(6)
                    Factory_ValvePercentToDisableLFEC1SideFlow = Pfields(6)


                ElseIf Pfields(0).Contains("lfecOn") Then 'code for Corresponding LFEC Enable Flow Limit
                    ' The lfecOn and lfecOff lines each carry four values, one for each of the
                    ' numbered text boxes.
                    viewer.tbGARVIDEX6_lfecOn1.Text = Pfields(1)
                    Factory_lfecOn1 = Pfields(1)
                    viewer.tbGARVIDEX6_lfecOn2.Text = Pfields(2)
                    Factory_lfecOn2 = Pfields(2)
                    viewer.tbGARVIDEX6_lfecOn3.Text = Pfields(3)
                    Factory_lfecOn3 = Pfields(3)
                    viewer.tbGARVIDEX6_lfecOn4.Text = Pfields(4)
                    Factory_lfecOn4 = Pfields(4)

                ElseIf Pfields(0).Contains("lfecOff") Then
                    viewer.tbGARVIDEX6_lfecOff1.Text = Pfields(1)
                    Factory_lfecOff1 = Pfields(1)
                    viewer.tbGARVIDEX6_lfecOff2.Text = Pfields(2)
                    Factory_lfecOff2 = Pfields(2)
                    viewer.tbGARVIDEX6_lfecOff3.Text = Pfields(3)
                    Factory_lfecOff3 = Pfields(3)
                    viewer.tbGARVIDEX6_lfecOff4.Text = Pfields(4)
                    Factory_lfecOff4 = Pfields(4)

                ElseIf Pfields(0).Contains("adjCfm") Then 'code for ADJ CFM
                    viewer.tbGARVIDEX6_adjCfm0.Text = Pfields(1)
                    Factory_adjCfm0 = Pfields(1)
                    viewer.tbGARVIDEX6_adjCfm1.Text = Pfields(2)
                    Factory_adjCfm1 = Pfields(2)

                ElseIf Pfields(0).Contains("cfmCal") Then
                    ' Trimming matters because the Select Case compares exact strings: " 1" would
                    ' match neither case, and the line would be ignored.
                    Pfields(1) = Pfields(1).Trim

                    ' The first value chooses the calibration set. "cfmCal=1,10,100,60,600" fills
                    ' the channel 3_4 boxes with low Hz 10, low CFM 100, high Hz 60 and high CFM
                    ' 600. Any value other than "0" or "1" leaves everything unchanged.
                    Select Case Pfields(1)
                        Case "0"
                            viewer.tbGARVIDEX6_CfmCal0.Text = Pfields(1)
                            Factory_CfmCal0 = Pfields(1)
                            viewer.tbGARVIDEX6_CfmCal0Ch1_2LowHz.Text = Pfields(2)
                            Factory_CfmCal0Ch1_2LowHz = Pfields(2)
                            viewer.tbGARVIDEX6_CfmCal0Ch1_2LowCfm.Text = Pfields(3)
                            Factory_CfmCal0Ch1_2LowCfm = Pfields(3)
                            viewer.tbGARVIDEX6_CfmCal0Ch1_2HighHz.Text = Pfields(4)
                            Factory_CfmCal0Ch1_2HighHz = Pfields(4)
                            viewer.tbGARVIDEX6_CfmCal0Ch1_2HighCfm.Text = Pfields(5)
                            Factory_CfmCal0Ch1_2HighCfm = Pfields(5)
                        Case "1"
                            viewer.tbGARVIDEX6_CfmCal1.Text = Pfields(1)
                            Factory_CfmCal1 = Pfields(1)
                            viewer.tbGARVIDEX6_CfmCal1Ch3_4LowHz.Text = Pfields(2)
                            Factory_CfmCal1Ch3_4LowHz = Pfields(2)
                            viewer.tbGARVIDEX6_CfmCal1Ch3_4LowCfm.Text = Pfields(3)
                            Factory_CfmCal1Ch3_4LowCfm = Pfields(3)
                            viewer.tbGARVIDEX6_CfmCal1Ch3_4HighHz.Text = Pfields(4)
                            Factory_CfmCal1Ch3_4HighHz = Pfields(4)
                            viewer.tbGARVIDEX6_CfmCal1Ch3_4HighCfm.Text = Pfields(5)
                            Factory_CfmCal1Ch3_4HighCfm = Pfields(5)
                    End Select

                ElseIf Pfields(0).Contains("maxCfm") Then
                    viewer.tbGARVIDEX6_maxCfm1_2.Text = Pfields(1)
                    Factory_maxCfm1_2 = Pfields(1)
                    viewer.tbGARVIDEX6_maxCfm3_4.Text = Pfields(2)
                    Factory_maxCfm3_4 = Pfields(2)

                ElseIf Pfields(0).Contains("fArea") Then 'code for DUCT AREA
                    viewer.tbGARVIDEX6_DuctArea.Text = Pfields(1)
                    Factory_DuctArea = Pfields(1)

                ElseIf Pfields(0).Contains("fCut") Then
                    ' The fCut line needs five fields: two cutoff ratios followed by two minimum
                    ' frequencies, each given for channels 1_2 then 3_4.
                    viewer.tbGARVIDEX6_Hi_LoCutoffRatio1_2.Text = Pfields(1)
                    Factory_Hi_LoCutoffRatio1_2 = Pfields(1)
                    viewer.tbGARVIDEX6_Hi_LoCutoffRatio3_4.Text = Pfields(2)
                    Factory_Hi_LoCutoffRatio3_4 = Pfields(2)
                    viewer.tbGARVIDEX6_MinFreq1_2.Text = Pfields(3)
                    Factory_MinFreq1_2 = Pfields(3)
                    viewer.tbGARVIDEX6_MinFreq3_4.Text = Pfields(4)
                    Factory_MinFreq3_4 = Pfields(4)

                ElseIf Pfields(0).Contains("filtc") Then   ''''''''''''''' CFM Filter
                    ' The filtc and flUnits lines each fill two text boxes and set no Factory_
                    ' variables.
                    viewer.tbGARVIDEX6_CfmFilter.Text = Pfields(1)
                    viewer.tbGARVIDEX6_Ao1Filter.Text = Pfields(2)


                ElseIf Pfields(0).Contains("flUnits") Then
                    viewer.tbGARVIDEX6_flUnitsBacnet.Text = Pfields(1)
                    viewer.tbGARVIDEX6_flUnitsDisplay.Text = Pfields(2)

                ElseIf Pfields(0).Contains("ftune") Then 'code for Ftune
                    viewer.tbGARVIDEX6_FtuneFilterMax.Text = Pfields(1)
                    Factory_FtunFilterMax = Pfields(1)
                    viewer.tbGARVIDEX6_FtunefAtFilterMax.Text = Pfields(2)
                    Factory_FtunefAtFilterMax = Pfields(2)
                ElseIf Pfields(0).Contains("bacBaud") Then 'code for BACnet_Speed
                    ' The bacBaud line carries the speed, the object name and the object
                    ' description. Because commas split fields, a name or description that
                    ' contains a comma shifts the values that follow it.
                    viewer.tbGARVIDEX6_BACnetSpeed.Text = Pfields(1)
                    Factory_BACnetSpeed = Pfields(1)

                    viewer.tbGARVIDEX6_BACnetDeviceObjectName.Text = Pfields(2)
                    Factory_BACnetDeviceObjectName = Pfields(2)

                    viewer.tbGARVIDEX6_BACnetDeviceObjectDescription.Text = Pfields(3)
                    Factory_BACnetDeviceObjectDescription = Pfields(3)

                ElseIf Pfields(0).Contains("flshCnt") Then
                    viewer.tbGARVIDEX6_FlashCount.Text = Pfields(1)
                    Factory_FlashCount = Pfields(1)
                ElseIf Pfields(0).Contains("demoMode") Then
                    ' demoMode updates only the viewer box. A key that matches no branch,
                    ' including an empty line's empty key, leaves every field unchanged.
                    viewer.tbGARVIDEX6_demoMode.Text = Pfields(1)
                End If
            Catch ex As System.IndexOutOfRangeException ' Error found bypass code
            End Try
            ' This clears only the local reference. The form's default instance keeps the values
            ' written above.
            viewer = Nothing
        Loop
        ' Closing file number 2 frees it for the next FileOpen call, which would fail if the
        ' number were still open.
        FileClose(2)
    End Sub

End Module
